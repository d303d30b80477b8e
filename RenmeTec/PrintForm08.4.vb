' Draws the fixed, blank parts of printed form pages onto the Graphics of a PrintPageEventArgs:
' rule lines, bracketed field labels, check boxes and page markers. Each PrintLayer method lays
' out one page or page portion, placing everything as offsets from the shared fields posx and
' posy, so those fields must hold the page origin before a layer method runs. PrintLayer42_1,
' PrintLayer42_2 and PrintLayer43 draw through helper routines, passing xmax as the right end of
' each DrawKeisen rule. PrintLayer44 instead draws its table grid itself with a thin pen and a
' fixed width.
Option Strict Off
Option Explicit On
Partial Public Class PrintForm08
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Right end passed to every DrawKeisen call; PrintLayer44 ignores it and uses a fixed 164.5
	''' width.
	''' </summary>
	Dim xmax As Single
	''' <summary>
	''' Origin of the current layout; every line and label in these methods is an offset from these
	''' two values, so moving them shifts a whole page at once.
	''' </summary>
	Dim posx, posy As Single
	
	''' <summary>
	''' Four supervisor blocks followed by the start of section 5. Each block begins at a rule, puts
	''' its first label 4 below it and steps further rows down by 4.4.
	''' </summary>
	Private Sub PrintLayer42_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		'●●●●　４）工事監理の状況(1)　●●●●
		
		DrawKeisen(e, posx, posy, 3, xmax)
		' Rules passed 3 mark the top and the start of section 5 at 175.4; those passed 2 separate
		' the repeated blocks. Block starts 49.1, 93.8 and 134.1 are 44.7, 40.3 and 41.3 apart, so
		' the pitch is not uniform and each offset must be edited on its own.
		DrawKeisen(e, posx, posy + 49.1, 2, xmax)
		DrawKeisen(e, posx, posy + 93.8, 2, xmax)
		DrawKeisen(e, posx, posy + 134.1, 2, xmax)
		DrawKeisen(e, posx, posy + 175.4, 3, xmax)
		DrawKeisen(e, posx, posy + 220.1, 2, xmax)
		
		' Rows step by 4.4: 4, 8.4, 12.8, 17.2, 21.6; the next label jumps to 30.4, leaving one
		' empty 4.4 row at 26.0 below the office row.
		DrawStr(e, "【4.工事管理者】", posx, posy + 4, 9, 1)
		DrawStr(e, "(代表となる工事管理者)", posx + 3.5, posy + 8.4, 9, 1)
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 12.8, 9, 1)
		' Parenthesis pairs at x 43–55 and 82–105 frame empty spaces on the qualification row;
		' nothing is drawn inside them here.
		DrawStr(e, "(", posx + 43, posy + 12.8, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 12.8, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 12.8, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 12.8, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 12.8, 9, 1)
		DrawStr(e, "登録第", posx + 109.5, posy + 12.8, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 12.8, 9, 1)
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 17.2, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 21.6, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 21.6, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 21.6, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 21.6, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 21.6, 9, 1)
		' On the office row the second closing parenthesis moves in to 98.5 to make room for the
		' longer label at 102.5, while 号 stays at 139 so it lines up with the row above.
		DrawStr(e, ")", posx + 98.5, posy + 21.6, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 21.6, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 21.6, 9, 1)
		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 30.4, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 34.8, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 39.2, 9, 1)
		DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7, posy + 43.6, 9, 1)
		
		' Second block starts 4 below its rule (49.1 + 4 = 53.1) and repeats the first block's x
		' offsets exactly; a column change must be copied into all four blocks.
		DrawStr(e, "(その他の工事管理者)", posx + 3.5, posy + 53.1, 9, 1)
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 57.5, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 57.5, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 57.5, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 57.5, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 57.5, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 57.5, 9, 1)
		DrawStr(e, "登録第", posx + 109.5, posy + 57.5, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 57.5, 9, 1)
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 61.9, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 66.3, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 66.3, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 66.3, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 66.3, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 66.3, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 66.3, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 66.3, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 66.3, 9, 1)
		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 75.1, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 79.5, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 83.9, 9, 1)
		DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7, posy + 88.3, 9, 1)
		
		' Third and fourth blocks have no heading line, so the qualification row sits directly at
		' rule + 4 (93.8 + 4 = 97.8).
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 97.8, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 97.8, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 97.8, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 97.8, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 97.8, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 97.8, 9, 1)
		DrawStr(e, "登録第", posx + 109.5, posy + 97.8, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 97.8, 9, 1)
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 102.2, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 106.6, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 106.6, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 106.6, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 106.6, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 106.6, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 106.6, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 106.6, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 106.6, 9, 1)
		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 115.4, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 119.8, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 124.2, 9, 1)
		DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7, posy + 128.6, 9, 1)
		
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 138.1, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 138.1, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 138.1, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 138.1, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 138.1, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 138.1, 9, 1)
		DrawStr(e, "登録第", posx + 109.5, posy + 138.1, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 138.1, 9, 1)
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 143.5, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 147.9, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 147.9, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 147.9, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 147.9, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 147.9, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 147.9, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 147.9, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 147.9, 9, 1)
		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 156.7, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 161.1, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 165.5, 9, 1)
		DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7, posy + 169.9, 9, 1)
		
		' Section 5 heading is 4 below the style-3 rule at 175.4; its seven rows run to 214.6 and
		' the rule at 220.1 closes the block.
		DrawStr(e, "【5.建築設備の工事監理に関し意見を聴いた者】", posx, posy + 179.4, 9, 1)
		DrawStr(e, "(代表となる建築設備の工事監理に関し意見を聴いた者)", posx + 3.5, posy + 183.8, 9, 1)
		DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 188.2, 9, 1)
		DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 192.6, 9, 1)
		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 197, 9, 1)
		DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 201.4, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 205.8, 9, 1)
		DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 210.2, 9, 1)
		DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 214.6, 9, 1)
		
	End Sub
	
	''' <summary>
	''' Continuation page: an unheaded block at posy itself with no rule above it, two more
	''' seven-row blocks, then sections 6 and 7.
	''' </summary>
	Private Sub PrintLayer42_2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		'●●●●　４）工事監理の状況(2)　●●●●
		
		DrawKeisen(e, posx, posy + 36.3, 2, xmax)
		DrawKeisen(e, posx, posy + 72.2, 2, xmax)
		DrawKeisen(e, posx, posy + 108.1, 3, xmax)
		DrawKeisen(e, posx, posy + 144, 3, xmax)
		DrawKeisen(e, posx, posy + 157.9, 3, xmax)
		
		DrawStr(e, "(その他の建築設備の工事監理に関し意見を聴いた者)", posx + 3.5, posy, 9, 1)
		DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 4.4, 9, 1)
		DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 8.8, 9, 1)
		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 13.2, 9, 1)
		DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 17.6, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 22, 9, 1)
		DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 26.4, 9, 1)
		DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 30.8, 9, 1)
		
		' First row sits at rule + 4 (36.3 + 4 = 40.3), then steps 4.4 to 66.7, matching the
		' spacing used on the previous layer.
		DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 40.3, 9, 1)
		DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 44.7, 9, 1)
		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 49.1, 9, 1)
		DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 53.5, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 57.9, 9, 1)
		DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 62.3, 9, 1)
		DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 66.7, 9, 1)
		
		DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 76.2, 9, 1)
		DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 80.6, 9, 1)
		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 85, 9, 1)
		DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 89.4, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 93.8, 9, 1)
		DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 98.2, 9, 1)
		DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 102.6, 9, 1)
		
		' Section 6 heading at 108.1 + 4 = 112.1.
		DrawStr(e, "【6.工事施工者】", posx, posy + 112.1, 9, 1)
		DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 116.5, 9, 1)
		DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 120.9, 9, 1)
		' The licence row has its own narrower layout: text at 34.5, parentheses 58.5–81.5, 第 at
		' 86.5 and 号 at 119 instead of 139.
		DrawStr(e, "建築業の許可", posx + 34.5, posy + 120.9, 9, 1)
		DrawStr(e, "(", posx + 58.5, posy + 120.9, 9, 1)
		DrawStr(e, ")", posx + 81.5, posy + 120.9, 9, 1)
		DrawStr(e, "第", posx + 86.5, posy + 120.9, 9, 1)
		DrawStr(e, "号", posx + 119, posy + 120.9, 9, 1)
		' Jumps 8.8 from 120.9 to leave one blank row under the licence row, as section 4 does
		' under its office row.
		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 129.7, 9, 1)
		DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 134.1, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 138.5, 9, 1)
		
		' Remarks heading at 144 + 4; its writing area runs down to the closing rule at 157.9.
		DrawStr(e, "【7.備考】", posx, posy + 148, 9, 1)
		
	End Sub
	
	
	''' <summary>
	''' Third face of the form: sections 1 to 11, with every rule passed style 3 and check boxes for
	''' the work type.
	''' </summary>
	Private Sub PrintLayer43(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		'●●●●　（第三面）　申請する工事の概要　●●●●
		
		DrawKeisen(e, posx, posy + 9, 3, xmax)
		' From 59 to 104 the rules step 7.5 for the one-line items 3 to 8; each label sits 2.5
		' below its rule (59 + 2.5 = 61.5, 66.5 + 2.5 = 69).
		DrawKeisen(e, posx, posy + 26.5, 3, xmax)
		DrawKeisen(e, posx, posy + 59, 3, xmax)
		DrawKeisen(e, posx, posy + 66.5, 3, xmax)
		DrawKeisen(e, posx, posy + 74, 3, xmax)
		DrawKeisen(e, posx, posy + 81.5, 3, xmax)
		DrawKeisen(e, posx, posy + 89, 3, xmax)
		DrawKeisen(e, posx, posy + 96.5, 3, xmax)
		DrawKeisen(e, posx, posy + 104, 3, xmax)
		DrawKeisen(e, posx, posy + 131.5, 3, xmax)
		DrawKeisen(e, posx, posy + 154, 3, xmax)
		DrawKeisen(e, posx, posy + 166.5, 3, xmax)
		
		' Each box shares its label's y, and its label starts 3.6 to the right (38.5 → 42.1, 66.5
		' → 70.1, 98.5 → 102.1). First-row boxes are 17 apart; second-row spacing follows the
		' longer labels. Moving a box means moving its label by the same amount.
		DrawCheckBox(e, posx + 38.5, posy + 39)
		DrawCheckBox(e, posx + 55.5, posy + 39)
		DrawCheckBox(e, posx + 72.5, posy + 39)
		DrawCheckBox(e, posx + 89.5, posy + 39)
		DrawCheckBox(e, posx + 38.5, posy + 44)
		DrawCheckBox(e, posx + 66.5, posy + 44)
		DrawCheckBox(e, posx + 98.5, posy + 44)
		
		Dim s As String = "（第三面）"
		' Page marker drawn from the origin with 156 passed alongside; PrintLayer44 makes the same
		' call for its own marker.
		DrawPositionStr(e, s, posx, posy, 156, 9, 1)
		
		DrawStr(e, "申請する工事の概要", posx + 2.5, posy + 4.5, 9, 1)
		' Label at 9 + 2.5, below the first rule.
		DrawStr(e, "【1.建築場所、設置場所又は築造場所】", posx, posy + 11.5, 9, 1)
		DrawStr(e, "【ｲ.地名地番】", posx + 7, posy + 16.5, 9, 1)
		DrawStr(e, "【ﾛ.住居表示】", posx + 7, posy + 21.5, 9, 1)
		DrawStr(e, "【2.工事種別】", posx, posy + 29, 9, 1)
		DrawStr(e, "【ｲ.建築基準法施行令第１０条各号に掲げる建築物の区分】", posx + 7, posy + 34, 9, 1)
		DrawStr(e, "第", posx + 115, posy + 34, 9, 1)
		DrawStr(e, "号", posx + 137.5, posy + 34, 9, 1)
		DrawStr(e, "【ﾛ.工事種別】", posx + 7, posy + 39, 9, 1)
		DrawStr(e, "新築", posx + 42.1, posy + 39, 9, 1)
		DrawStr(e, "増築", posx + 59.1, posy + 39, 9, 1)
		DrawStr(e, "改築", posx + 76.1, posy + 39, 9, 1)
		DrawStr(e, "移転", posx + 93.1, posy + 39, 9, 1)
		DrawStr(e, "大規模の修繕", posx + 42.1, posy + 44, 9, 1)
		DrawStr(e, "大規模の模様替", posx + 70.1, posy + 44, 9, 1)
		DrawStr(e, "建築設備の設置", posx + 102.1, posy + 44, 9, 1)
		DrawStr(e, "【ﾊ.建築基準法第６８条の２０第２項の検査の特例に係る認証番号】", posx + 7, posy + 49, 9, 1)
		DrawStr(e, "【3.確認済証番号】", posx, posy + 61.5, 9, 1)
		DrawStr(e, "第", posx + 47, posy + 61.5, 9, 1)
		DrawStr(e, "号", posx + 79, posy + 61.5, 9, 1)
		DrawStr(e, "【4.確認済証交付年月日】", posx, posy + 69, 9, 1)
		' Date rows 4, 6 and 7 share the same x for 平成, 年, 月 and 日 (47, 60, 69.5, 79), so the
		' three dates line up in columns.
		DrawStr(e, "平成", posx + 47, posy + 69, 9, 1)
		DrawStr(e, "年", posx + 60, posy + 69, 9, 1)
		DrawStr(e, "月", posx + 69.5, posy + 69, 9, 1)
		DrawStr(e, "日", posx + 79, posy + 69, 9, 1)
		DrawStr(e, "【5.確認済証交付者】", posx, posy + 76.5, 9, 1)
		DrawStr(e, "【6.工事着手年月日】", posx, posy + 84, 9, 1)
		DrawStr(e, "平成", posx + 47, posy + 84, 9, 1)
		DrawStr(e, "年", posx + 60, posy + 84, 9, 1)
		DrawStr(e, "月", posx + 69.5, posy + 84, 9, 1)
		DrawStr(e, "日", posx + 79, posy + 84, 9, 1)
		DrawStr(e, "【7.工事完了年月日】", posx, posy + 91.5, 9, 1)
		DrawStr(e, "平成", posx + 47, posy + 91.5, 9, 1)
		DrawStr(e, "年", posx + 60, posy + 91.5, 9, 1)
		DrawStr(e, "月", posx + 69.5, posy + 91.5, 9, 1)
		DrawStr(e, "日", posx + 79, posy + 91.5, 9, 1)
		DrawStr(e, "【8.検査対象床面積】", posx, posy + 99, 9, 1)
		
		DrawStr(e, "【9.検査経過】", posx, posy + 106.5, 9, 1)
		' Two inspection columns sit 42 apart: openings at 60 and 102, closings at 97.5 and 139.5
		' (回) at 94 and 136). Every row of section 9 repeats both.
		DrawStr(e, "(第", posx + 60, posy + 106.5, 9, 1)
		DrawStr(e, "回)", posx + 94, posy + 106.5, 9, 1)
		DrawStr(e, "(第", posx + 102, posy + 106.5, 9, 1)
		DrawStr(e, "回)", posx + 136, posy + 106.5, 9, 1)
		DrawStr(e, "【ｲ.特定工程】", posx + 7, posy + 111.5, 9, 1)
		DrawStr(e, "(", posx + 60, posy + 111.5, 9, 1)
		DrawStr(e, ")", posx + 97.5, posy + 111.5, 9, 1)
		DrawStr(e, "(", posx + 102, posy + 111.5, 9, 1)
		DrawStr(e, ")", posx + 139.5, posy + 111.5, 9, 1)
		DrawStr(e, "【ﾛ.中間検査合格証交付者】", posx + 7, posy + 116.5, 9, 1)
		DrawStr(e, "(", posx + 60, posy + 116.5, 9, 1)
		DrawStr(e, ")", posx + 97.5, posy + 116.5, 9, 1)
		DrawStr(e, "(", posx + 102, posy + 116.5, 9, 1)
		DrawStr(e, ")", posx + 139.5, posy + 116.5, 9, 1)
		DrawStr(e, "【ﾊ.中間検査合格証番号】", posx + 7, posy + 121.5, 9, 1)
		DrawStr(e, "(", posx + 60, posy + 121.5, 9, 1)
		DrawStr(e, ")", posx + 97.5, posy + 121.5, 9, 1)
		DrawStr(e, "(", posx + 102, posy + 121.5, 9, 1)
		DrawStr(e, ")", posx + 139.5, posy + 121.5, 9, 1)
		DrawStr(e, "【ﾆ.交付年月日】", posx + 7, posy + 126.5, 9, 1)
		' Inside each column the date parts sit at +15, +24.5 and +34 from the column start (60 →
		' 75, 84.5, 94); the second column adds 42 to each.
		DrawStr(e, "(平成", posx + 60, posy + 126.5, 9, 1)
		DrawStr(e, "年", posx + 75, posy + 126.5, 9, 1)
		DrawStr(e, "月", posx + 84.5, posy + 126.5, 9, 1)
		DrawStr(e, "日)", posx + 94, posy + 126.5, 9, 1)
		DrawStr(e, "(平成", posx + 102, posy + 126.5, 9, 1)
		DrawStr(e, "年", posx + 117, posy + 126.5, 9, 1)
		DrawStr(e, "月", posx + 126.5, posy + 126.5, 9, 1)
		DrawStr(e, "日)", posx + 136, posy + 126.5, 9, 1)
		
		' Label at 131.5 + 2.5 = 134.
		DrawStr(e, "【10.確認以降の軽微な変更の概要】", posx, posy + 134, 9, 1)
		DrawStr(e, "【ｲ.変更された設計図書の種類】", posx + 7, posy + 139, 9, 1)
		DrawStr(e, "【ﾛ.変更の概要】", posx + 7, posy + 144, 9, 1)
		
		' Label at 154 + 2.5 = 156.5; the rule at 166.5 closes the remarks area.
		DrawStr(e, "【11.備考】", posx, posy + 156.5, 9, 1)
		
	End Sub
	
	
	
	''' <summary>
	''' Fourth face: a grid drawn with Graphics.DrawLine and a 0.1-wide pen rather than DrawKeisen,
	''' a fixed 164.5 wide regardless of xmax, with a header row, nine item rows and a remarks row.
	''' </summary>
	Private Sub PrintLayer44(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		'●●●●　（第四面）　工事監理の状況　●●●●
		Dim wpen As New Pen(Color.Black, 0.1!)
		
		'行罫
		e.Graphics.DrawLine(wpen, posx, posy + 7, posx + 164.5F, posy + 7)
		' Header runs 7 to 25. Item rows are 19.1, 27.65 or 24.8 tall (e.g. 44.1 → 71.75 = 27.65),
		' and the remarks row is 233.95 → 242.5 = 8.55.
		e.Graphics.DrawLine(wpen, posx, posy + 25, posx + 164.5F, posy + 25)
		e.Graphics.DrawLine(wpen, posx, posy + 44.1F, posx + 164.5F, posy + 44.1F)
		e.Graphics.DrawLine(wpen, posx, posy + 71.75F, posx + 164.5F, posy + 71.75F)
		e.Graphics.DrawLine(wpen, posx, posy + 99.4F, posx + 164.5F, posy + 99.4F)
		e.Graphics.DrawLine(wpen, posx, posy + 118.5F, posx + 164.5F, posy + 118.5F)
		e.Graphics.DrawLine(wpen, posx, posy + 137.6F, posx + 164.5F, posy + 137.6F)
		e.Graphics.DrawLine(wpen, posx, posy + 162.4F, posx + 164.5F, posy + 162.4F)
		e.Graphics.DrawLine(wpen, posx, posy + 187.2F, posx + 164.5F, posy + 187.2F)
        e.Graphics.DrawLine(wpen, posx, posy + 206.3F, posx + 164.5F, posy + 206.3F)
        e.Graphics.DrawLine(wpen, posx, posy + 233.95F, posx + 164.5F, posy + 233.95F)
		e.Graphics.DrawLine(wpen, posx, posy + 242.5F, posx + 164.5F, posy + 242.5F)
		
		'罫線
		e.Graphics.DrawLine(wpen, posx, posy + 7, posx, posy + 242.5F)   'Left
		' The label column 0–26.5 and both outer borders run the full height to 242.5.
		e.Graphics.DrawLine(wpen, posx + 26.5F, posy + 7, posx + 26.5F, posy + 242.5F)
		e.Graphics.DrawLine(wpen, posx + 164.5F, posy + 7, posx + 164.5F, posy + 242.5F)   'right
		
		' Inner verticals stop at 233.95, so the remarks row is one cell from 26.5 to 164.5.
		' Column widths are 21, 21, 21, 26.5, 21 and 27.5.
		e.Graphics.DrawLine(wpen, posx + 47.5F, posy + 7, posx + 47.5F, posy + 233.95F)
		e.Graphics.DrawLine(wpen, posx + 68.5F, posy + 7, posx + 68.5F, posy + 233.95F)
		e.Graphics.DrawLine(wpen, posx + 89.5F, posy + 7, posx + 89.5F, posy + 233.95F)
		e.Graphics.DrawLine(wpen, posx + 116, posy + 7, posx + 116, posy + 233.95F)
		e.Graphics.DrawLine(wpen, posx + 137, posy + 7, posx + 137, posy + 233.95F)
		
		
		' Diagonal across the top-left header cell, from its upper-left to its lower-right corner.
		e.Graphics.DrawLine(wpen, posx, posy + 7, posx + 26.5F, posy + 25)
		
		Dim s As String = "（第四面）"
		DrawPositionStr(e, s, posx, posy, 156, 9, 1)
		
		DrawStr(e, "工事監理の状況", posx + 6, posy + 3.3, 9, 1)
		DrawStr(e, "", posx + 23.5, posy + 4, 9, 1)
		DrawStr(e, "", posx + 49.5, posy + 8, 9, 1)
		DrawStr(e, "", posx + 70.5, posy + 5.4, 9, 1)
		DrawStr(e, "", posx + 91.5, posy + 4, 9, 1)
		DrawStr(e, "", posx + 118, posy + 8, 9, 1)
		DrawStr(e, "", posx + 139, posy + 2.5, 9, 1)
		
		Dim t As Single
		' Header text starts 2.5 below the grid top (7 + 2.5 = 9.5), each at its column's left
		' line plus 2: 26.5 → 28.5, 47.5 → 49.5, 68.5 → 70.5, 89.5 → 91.5, 116 → 118, 137 → 139.
		t = posy + 9.5
        s = "確認を行った部位、材料の種類等"
		' Columns 21 wide are passed 5 in this argument; the wider 89.5–116 and 137–164.5 columns
		' are passed 6.
		DrawDivisionStr(e, s, posx + 28.5, t, 5, 9, 1)
        s = "照合内容"
		DrawStr(e, s, posx + 49.5, t, 9, 1)
        s = "照合を行った設計図書"
		DrawDivisionStr(e, s, posx + 70.5, t, 5, 9, 1)
        s = "設計図書の内容について設計者に確認した事項"
		DrawDivisionStr(e, s, posx + 91.5, t, 6, 9, 1)
        s = "照合方法"
		DrawStr(e, s, posx + 118, t, 9, 1)
        s = "照合結果（不適の場合には建築主に対して行った報告の内容）"
		DrawDivisionStr(e, s, posx + 139, t, 6, 9, 1)
		
		Dim tmpx As Single
		' Row labels start 2 inside the left border.
		tmpx = posx + 2
        s = "敷地の形状、高さ、衛生及び安全"
		' Each row label starts 1.425 below its rule (25 + 1.425 = 26.425; 44.1 + 1.425 = 45.525);
		' the remarks label uses 233.95 + 2.85 = 236.8.
		DrawDivisionStr(e, s, tmpx, posy + 26.425, 7, 9, 1)

        s = "主要構造部及び主要構造部以外の構造耐力上主要な部分に用いる"
        ' The two assignments build one string before a single call, so splitting the text in
        ' source does not change how it is drawn.
        s = s & "材料（接合材料を含む。）の種類、品質、形状及び寸法"
		DrawDivisionStr(e, s, tmpx, posy + 45.525, 7, 9, 1)

        s = "主要構造部及び主要構造部以外の構造耐力上主要な部分に用いる"
        s = s & "材料の接合状況、接合部分の形状等"
		DrawDivisionStr(e, s, tmpx, posy + 73.175, 7, 9, 1)
		
		s = "建築物の各部分の位置、形状及び大きさ"
		DrawDivisionStr(e, s, tmpx, posy + 100.825, 7, 9, 1)

        s = "構造耐力上主要な部分の防錆、防腐及び防蟻措置及び状況"
		DrawDivisionStr(e, s, tmpx, posy + 119.925, 7, 9, 1)

        s = "居室の内装の仕上げに用いる建築材料の種別及び当該建築材料を"
        s = s & "用いる部分の面積"
		DrawDivisionStr(e, s, tmpx, posy + 139.025, 7, 9, 1)

        s = "天井及び壁の室内に面する部分に係る仕上げの材料の種別及び厚さ"
		DrawDivisionStr(e, s, tmpx, posy + 163.825, 7, 9, 1)

        s = "開口部に設ける建具の種類及び大きさ"
		DrawDivisionStr(e, s, tmpx, posy + 188.625, 7, 9, 1)

        s = "建築設備に用いる材料の種類並びにその照合した内容、構造及"
        s = s & "び施工状況（区画貫通部の処理状況を含む。）"
		DrawDivisionStr(e, s, tmpx, posy + 207.725, 7, 9, 1)

        s = "備　　　　考"
		DrawDivisionStr(e, s, tmpx, posy + 236.8, 7, 9, 1)
		' The pen is released after its last use; any new line drawn with wpen must come before
		' this.
		wpen.Dispose()
		
	End Sub
	
End Class
