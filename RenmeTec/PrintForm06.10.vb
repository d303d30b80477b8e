Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class PrintForm06
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The fields are declared out of numeric order. SetMenuItem refers to each item by its own
	''' number, so this order does not matter.
	''' </summary>
	Friend WithEvents MenuItem1 As MenuItem
	Friend WithEvents MenuItem4 As MenuItem
	Friend WithEvents MenuItem5 As MenuItem
	Friend WithEvents MenuItem6 As MenuItem
	Friend WithEvents MenuItem2 As MenuItem
	Friend WithEvents MenuItem3 As MenuItem
	Friend WithEvents MenuItem7 As MenuItem

#Region " "

#Region "レイヤー22のデータ消去"
	''' <summary>
	''' Resets every site and building field to blank: strings to "" and numbers to 0. Any field
	''' added to Layer22 must also be reset here, or its old value stays after clearing.
	''' </summary>
	Private Sub Layer22Clear()
		With Layer22
			'[レイヤー22]
			.Address0101 = ""               '住居表示（市町村名・～）０１０１
			.Address0102 = ""               '住居表示（市町村名・～）０１０２
			.Address0201 = ""               '住居表示（市町村名・～）０２０１
			.Address0202 = ""               '住居表示（市町村名・～）０２０２
			.CityPlan = 0  '10/01 追加      '都市計画（未指定地域・～）
			.Fire = 0  '10/01 追加          '防火区分
			.Fire4 = 0  '10/01 追加         '防火区分（４号）
			.Fire4Name = ""  '10/01 追加    '防火区分（４号）名称
			.OtherAddress = ""              '住居表示（登記簿上住所名・～）
			.LoadWidth = 0                  '道路幅員
			.LoadLength = 0                 '道路長さ
			.SiteArea0101 = 0               '敷地面積（その１）０１０１
			.SiteArea0102 = 0               '敷地面積（その１）０１０２
			.SiteArea0103 = 0  '10/01 追加  '敷地面積（その１）０１０３
			.SiteArea0104 = 0  '10/01 追加  '敷地面積（その１）０１０４
			.SiteArea0201 = 0               '敷地面積（その２）０２０１
			.SiteArea0202 = 0               '敷地面積（その２）０２０２
			.SiteArea0203 = 0  '10/01 追加  '敷地面積（その２）０２０３
			.SiteArea0204 = 0  '10/01 追加  '敷地面積（その２）０２０４
			.SiteAreaUse01 = ""  '10/01 追加       '用途区域（その１ 1項目）
			.SiteAreaUse02 = ""  '10/01 追加       '用途区域（その１ 2項目）
			.SiteAreaUse03 = ""  '10/01 追加       '用途区域（その１ 3項目）
			.SiteAreaUse04 = ""  '10/01 追加       '用途区域（その１ 4項目）
			.SiteAreaCapacity1 = 0  '10/01 追加    '容積率係数（その１）
			.SiteAreaCapacity2 = 0  '10/01 追加    '容積率係数（その２）
			.SiteAreaCapacity3 = 0  '10/01 追加    '容積率係数（その３）
			.SiteAreaCapacity4 = 0  '10/01 追加    '容積率係数（その４）
			.SiteAreaRatio1 = 0  '10/01 追加       '建ぺい率係数（その１）
			.SiteAreaRatio2 = 0  '10/01 追加       '建ぺい率係数（その２）
			.SiteAreaRatio3 = 0  '10/01 追加       '建ぺい率係数（その３）
			.SiteAreaRatio4 = 0  '10/01 追加       '建ぺい率係数（その４）
			.SiteAreaNote = ""  '10/01 追加   '摘要
			.MainUseClass = ""  '10/01 追加   '主要用途項目
			.MainUseName = ""  '10/01 追加    '主要用途名称
			.ConstClass = 0     '10/01 追加     '工事の種類
			.ConstAreaArea1 = 0.0           '床面積の合計（既存）
			.ConstAreaArea2 = 0.0           '床面積の合計（増減）（建築・設置）
			.TotalAreaAll1 = 0.0            '建築面積（既存）
			.TotalAreaAll2 = 0.0            '建築面積（増減）（建築・設置）
			.TotalAreaUnder1 = 0.0          '地階の面積（既存）
			.TotalAreaUnder2 = 0.0          '地階の面積（増減）（建築・設置）
			.TotalAreaCommon1 = 0.0         '共同住宅の共用部分の床面積の合計（既存）
			.TotalAreaCommon2 = 0.0         '共同住宅の共用部分の床面積の合計（増減）（建築・設置）
			.TotalAreaGarage1 = 0.0         '自動車車庫等の部分の床面積（既存）
			.TotalAreaGarage2 = 0.0         '自動車車庫等の部分の床面積（増減）（建築・設置）
			.TotalAreaResidence1 = 0.0      '住宅の部分の床面積（既存）
			.TotalAreaResidence2 = 0.0      '住宅の部分の床面積（増減）（建築・設置）
			.BuildingNumb = 0               '棟番号
			.BuildingOther = 0              '他のあり・なし
			.BuildingHeight1 = 0            '高さ（最高）（軒）
			.BuildingHeight2 = 0            '高さ（最高）（最高）
			.BuildingLayer0101 = 0          '階数（地上）階数
			.BuildingLayer0102 = 0          '階数（地下）階数
			.BuildingLayer0201 = 0  '10/01 追加  '階数（最高）階数
			.BuildingLayer0202 = 0  '10/01 追加  '階数（最高）高さ
			.BuildingStructure1 = ""        '主要構造部の種類
			.BuildingStructure2 = ""        '主要構造部の種類の数字
			.SpecialCase = 0                '特例適用
			.SpecialCaseClass = 0  '10/01 追加  '特例（省エネ、バリアフリー）
			.Permission = ""                '確認済年月日
			.Permission2 = ""               '確認番号
			' Dates are stored as separate year, month and day strings and cleared to "", not 0.
			.StartDateYear = ""             '着工予定年月日（年）
			.StartDateMonth = ""            '着工予定年月日（月）
			.StartDateDay = ""              '着工予定年月日（日）
			.CompletDateYear = ""           '完了予定年月日（年）
			.CompletDateMonth = ""          '完了予定年月日（月）
			.CompletDateDay = ""            '完了予定年月日（日）
			.SpecDate01Num = ""  '10/01 追加   '特定工程番号その１
			.SpecDate01Year = ""  '10/01 追加  '特定工程年月日（年）その１
			.SpecDate01Month = ""  '10/01 追加 '特定工程年月日（月）その１
			.SpecDate01Day = ""  '10/01 追加   '特定工程年月日（日）その１
			.SpecDate01Name = ""  '10/01 追加  '特定工程名その１
			.SpecDate02Num = ""  '10/01 追加   '特定工程番号その２
			.SpecDate02Year = ""  '10/01 追加  '特定工程年月日（年）その２
			.SpecDate02Month = ""  '10/01 追加 '特定工程年月日（月）その２
			.SpecDate02Day = ""  '10/01 追加   '特定工程年月日（日）その２
			.SpecDate02Name = ""  '10/01 追加  '特定工程名その２
			.SpecDate03Num = ""  '10/01 追加   '特定工程番号その３
			.SpecDate03Year = ""  '10/01 追加  '特定工程年月日（年）その３
			.SpecDate03Month = ""  '10/01 追加 '特定工程年月日（月）その３
			.SpecDate03Day = ""  '10/01 追加   '特定工程年月日（日）その３
			.SpecDate03Name = ""  '10/01 追加  '特定工程名その３
			.Other = ""                     'その他（特記事項・～）
			' The two ratio results are reset along with their area and coefficient fields, so no
			' value from an earlier form remains when the inputs are blank.
			.SiteAreaCapacity = 0  '10/01 追加   '容積率計算値
			.SiteAreaRatio = 0 '10/01 追加         '建ぺい率計算値
		End With
	End Sub
#End Region

#Region "レイヤー23のデータ消去"
	''' <summary>
	''' Clears only the two drawing entries. Clearing the whole form takes both this and
	''' Layer22Clear.
	''' </summary>
	Private Sub Layer23Clear()
		With Layer23
			.Picture1 = ""                  '敷地図（写真）
			.Picture2 = ""                  '各階平面図（写真）
		End With
	End Sub
#End Region

#Region "メニューの選択状態を変更する"
	Private Sub SetMenuItem(ByVal n As Integer)
		' Clear all seven checks before setting one, so at most one page ever shows as selected.
		' Dropping this reset would leave the previous page checked too.
		Me.MenuItem1.Checked = False
		Me.MenuItem2.Checked = False
		Me.MenuItem3.Checked = False
		Me.MenuItem4.Checked = False
		Me.MenuItem5.Checked = False
		Me.MenuItem6.Checked = False
		Me.MenuItem7.Checked = False
		' n outside 1 to 7, including 0, matches no case, so after the reset above no menu item
		' stays checked.
		Select Case n
			Case 1
				Me.MenuItem1.Checked = True
			Case 2
				Me.MenuItem2.Checked = True
			Case 3
				Me.MenuItem3.Checked = True
			Case 4
				Me.MenuItem4.Checked = True
			Case 5
				Me.MenuItem5.Checked = True
			Case 6
				Me.MenuItem6.Checked = True
			Case 7
				Me.MenuItem7.Checked = True  '10/01 追加
		End Select
	End Sub
#End Region

#End Region

End Class
