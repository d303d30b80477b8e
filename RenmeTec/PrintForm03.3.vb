' Loads the details of the currently selected property, identified by SelectIndex, from two
' filtered data views into the Layer67 and Layer67_1 objects as plain strings. PushTable67 filters
' each view on HousingID, copies every column of the first matching row through a per-view reader
' that turns database nulls into empty strings, and falls back to a clear routine when nothing
' matches. The clear routines reset the same fields the loader fills, so a property without a
' record never shows values left over from the previous one. SetMenuItem keeps the check marks on
' the seven menu items mutually exclusive.
Imports System.Drawing.Printing

Partial Public Class PrintForm03
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

	''' <summary>
	''' Seven menu items whose Checked flags are managed together by SetMenuItem, so that at most
	''' one shows a check mark at a time.
	''' </summary>
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
#End Region

	''' <summary>
	''' Refreshes both layers for the property in SelectIndex. The two views are handled
	''' independently, so one layer can be filled while the other is cleared. Every field is
	''' converted to a string, and nothing is parsed or validated here.
	''' </summary>
	Private Sub PushTable67()
		Dim s As String
		Dim n As Integer

		'第6-7号

		'選択された物件IDのレコードを選択する。
		s = "HousingID = " & SelectIndex
		' The filter is rebuilt as text on each call, for example SelectIndex 12 gives "HousingID
		' = 12", and it replaces any earlier filter. It stays set on the view after this method
		' returns.
		DataView67.RowFilter = s
		' Count reflects the filter just applied, so the check below decides whether row 0 exists.
		n = DataView67.Count

		'レコードがあればレイヤー変数に格納
		If n > 0 Then
			' Only row 0 is read. If several rows share the same HousingID, the first one in the
			' view's order wins and the rest are ignored.
			Layer67.OwnerKana = ReadDataView67(0, "OwnerKana")
			Layer67.OwnerName = ReadDataView67(0, "OwnerName")
			Layer67.OwnerMail = ReadDataView67(0, "OwnerMail")
			Layer67.OwnerAddress1 = ReadDataView67(0, "OwnerAddress1")
			Layer67.OwnerAddress2 = ReadDataView67(0, "OwnerAddress2")
			Layer67.OwnerTel = ReadDataView67(0, "OwnerTel")

			Layer67.RepreQuolification = ReadDataView67(0, "RepreQuolification")
			Layer67.RepreRegist1 = ReadDataView67(0, "RepreRegist1")
			Layer67.RepreNum1 = ReadDataView67(0, "RepreNum1")
			Layer67.RepreName = ReadDataView67(0, "RepreName")
			Layer67.RepreOffice = ReadDataView67(0, "RepreOffice")
			Layer67.RepreRegist2 = ReadDataView67(0, "RepreRegist2")
			Layer67.RepreNum2 = ReadDataView67(0, "RepreNum2")
			Layer67.RepreOfficeName = ReadDataView67(0, "RepreOfficeName")
			Layer67.RepreMail = ReadDataView67(0, "RepreMail")
			Layer67.RepreAddress1 = ReadDataView67(0, "RepreAddress1")
			Layer67.RepreAddress2 = ReadDataView67(0, "RepreAddress2")
			Layer67.RepreTel = ReadDataView67(0, "RepreTel")

			Layer67.Designer1Quolification = ReadDataView67(0, "Designer1Quolification")
			Layer67.Designer1Regist1 = ReadDataView67(0, "Designer1Regist1")
			Layer67.Designer1Num1 = ReadDataView67(0, "Designer1Num1")
			Layer67.Designer1Name = ReadDataView67(0, "Designer1Name")
			Layer67.Designer1Office = ReadDataView67(0, "Designer1Office")
			Layer67.Designer1Regist2 = ReadDataView67(0, "Designer1Regist2")
			Layer67.Designer1Num2 = ReadDataView67(0, "Designer1Num2")
			Layer67.Designer1OfficeName = ReadDataView67(0, "Designer1OfficeName")
			Layer67.Designer1Mail = ReadDataView67(0, "Designer1Mail")
			Layer67.Designer1Address1 = ReadDataView67(0, "Designer1Address1")
			Layer67.Designer1Address2 = ReadDataView67(0, "Designer1Address2")
			Layer67.Designer1Tel = ReadDataView67(0, "Designer1Tel")
			Layer67.Designer1Books = ReadDataView67(0, "Designer1Books")

			Layer67.Designer2Quolification = ReadDataView67(0, "Designer2Quolification")
			Layer67.Designer2Regist1 = ReadDataView67(0, "Designer2Regist1")
			Layer67.Designer2Num1 = ReadDataView67(0, "Designer2Num1")
			Layer67.Designer2Name = ReadDataView67(0, "Designer2Name")
			Layer67.Designer2Office = ReadDataView67(0, "Designer2Office")
			Layer67.Designer2Regist2 = ReadDataView67(0, "Designer2Regist2")
			Layer67.Designer2Num2 = ReadDataView67(0, "Designer2Num2")
			Layer67.Designer2OfficeName = ReadDataView67(0, "Designer2OfficeName")
			Layer67.Designer2Mail = ReadDataView67(0, "Designer2Mail")
			Layer67.Designer2Address1 = ReadDataView67(0, "Designer2Address1")
			Layer67.Designer2Address2 = ReadDataView67(0, "Designer2Address2")
			Layer67.Designer2Tel = ReadDataView67(0, "Designer2Tel")
			Layer67.Designer2Books = ReadDataView67(0, "Designer2Books")

			Layer67.Designer3Quolification = ReadDataView67(0, "Designer3Quolification")
			Layer67.Designer3Regist1 = ReadDataView67(0, "Designer3Regist1")
			Layer67.Designer3Num1 = ReadDataView67(0, "Designer3Num1")
			Layer67.Designer3Name = ReadDataView67(0, "Designer3Name")
			Layer67.Designer3Office = ReadDataView67(0, "Designer3Office")
			Layer67.Designer3Regist2 = ReadDataView67(0, "Designer3Regist2")
			Layer67.Designer3Num2 = ReadDataView67(0, "Designer3Num2")
			Layer67.Designer3OfficeName = ReadDataView67(0, "Designer3OfficeName")
			Layer67.Designer3Mail = ReadDataView67(0, "Designer3Mail")
			Layer67.Designer3Address1 = ReadDataView67(0, "Designer3Address1")
			Layer67.Designer3Address2 = ReadDataView67(0, "Designer3Address2")
			Layer67.Designer3Tel = ReadDataView67(0, "Designer3Tel")
			Layer67.Designer3Books = ReadDataView67(0, "Designer3Books")

			Layer67.Designer4Quolification = ReadDataView67(0, "Designer4Quolification")
			Layer67.Designer4Regist1 = ReadDataView67(0, "Designer4Regist1")
			Layer67.Designer4Num1 = ReadDataView67(0, "Designer4Num1")
			Layer67.Designer4Name = ReadDataView67(0, "Designer4Name")
			Layer67.Designer4Office = ReadDataView67(0, "Designer4Office")
			Layer67.Designer4Regist2 = ReadDataView67(0, "Designer4Regist2")
			Layer67.Designer4Num2 = ReadDataView67(0, "Designer4Num2")
			Layer67.Designer4OfficeName = ReadDataView67(0, "Designer4OfficeName")
			Layer67.Designer4Mail = ReadDataView67(0, "Designer4Mail")
			Layer67.Designer4Address1 = ReadDataView67(0, "Designer4Address1")
			Layer67.Designer4Address2 = ReadDataView67(0, "Designer4Address2")
			Layer67.Designer4Tel = ReadDataView67(0, "Designer4Tel")
			Layer67.Designer4Books = ReadDataView67(0, "Designer4Books")

			'レコードがない場合レイヤーをクリアする。
		Else
			' Clearing rather than skipping matters when a property has no record: without it, the
			' fields would still hold the previous property's data.
			Layer67Clear()
		End If

		'選択された物件IDのレコードを選択する。
		s = "HousingID = " & SelectIndex
		' The second view is filtered on the same key, independently of the first view's result.
		DataView67_1.RowFilter = s
		n = DataView67_1.Count

		'レコードがあればレイヤー変数に格納
		If n > 0 Then
			' Reading row 0 is safe here only because Count was checked above; the reader itself
			' does no bounds check.
			Layer67_1.ConstName = ReadDataView67_1(0, "ConstName")
			Layer67_1.ConstRegist = ReadDataView67_1(0, "ConstRegist")
			Layer67_1.ConstNum = ReadDataView67_1(0, "ConstNum")
			Layer67_1.ConstOfficeName = ReadDataView67_1(0, "ConstOfficeName")
			Layer67_1.ConstMail = ReadDataView67_1(0, "ConstMail")
			Layer67_1.ConstAddress1 = ReadDataView67_1(0, "ConstAddress1")
			Layer67_1.ConstAddress2 = ReadDataView67_1(0, "ConstAddress2")
			Layer67_1.ConstTel = ReadDataView67_1(0, "ConstTel")

			Layer67_1.InstallationAddress1 = ReadDataView67_1(0, "InstallationAddress1")
			Layer67_1.InstallationAddress2 = ReadDataView67_1(0, "InstallationAddress2")
			Layer67_1.InstallationKana = ReadDataView67_1(0, "InstallationKana")
			Layer67_1.InstallationName = ReadDataView67_1(0, "InstallationName")
			Layer67_1.InstallationUse = ReadDataView67_1(0, "InstallationUse")
			Layer67_1.EquipmentNote = ReadDataView67_1(0, "EquipmentNote")

			' Start and completion dates are kept as separate year, month and day strings exactly
			' as stored, with no check that they form a real date.
			Layer67_1.StartDateYear = ReadDataView67_1(0, "StartDateYear")
			Layer67_1.StartDateMonth = ReadDataView67_1(0, "StartDateMonth")
			Layer67_1.StartDateDay = ReadDataView67_1(0, "StartDateDay")
			Layer67_1.CompletDateYear = ReadDataView67_1(0, "CompletDateYear")
			Layer67_1.CompletDateMonth = ReadDataView67_1(0, "CompletDateMonth")
			Layer67_1.CompletDateDay = ReadDataView67_1(0, "CompletDateDay")

			' The two SpecDate groups share one layout (number, year, month, day, name) and are
			' copied field by field in the same order.
			Layer67_1.SpecDate01Num = ReadDataView67_1(0, "SpecDate01Num")
			Layer67_1.SpecDate01Year = ReadDataView67_1(0, "SpecDate01Year")
			Layer67_1.SpecDate01Month = ReadDataView67_1(0, "SpecDate01Month")
			Layer67_1.SpecDate01Day = ReadDataView67_1(0, "SpecDate01Day")
			Layer67_1.SpecDate01Name = ReadDataView67_1(0, "SpecDate01Name")

			Layer67_1.SpecDate02Num = ReadDataView67_1(0, "SpecDate02Num")
			Layer67_1.SpecDate02Year = ReadDataView67_1(0, "SpecDate02Year")
			Layer67_1.SpecDate02Month = ReadDataView67_1(0, "SpecDate02Month")
			Layer67_1.SpecDate02Day = ReadDataView67_1(0, "SpecDate02Day")
			Layer67_1.SpecDate02Name = ReadDataView67_1(0, "SpecDate02Name")

			Layer67_1.Note = ReadDataView67_1(0, "Note")


			'レコードがない場合レイヤーをクリアする。
		Else
			' Blanks every Layer67_1 field so that nothing from an earlier selection survives when
			' this view has no matching row.
			Layer67_1Clear()
		End If
	End Sub

	''' <summary>
	''' Returns column itm of row rn in the filtered view as a string. A database null becomes "" so
	''' the layer fields never hold DBNull. Any other value goes through CStr, so a numeric 5
	''' becomes "5". Callers pass row 0 only after confirming Count is above zero.
	''' </summary>
	Private Function ReadDataView67(ByVal rn As Integer, ByVal itm As String) As String
		If IsDBNull(DataView67.Item(rn).Item(itm)) Then
			Return ""
		Else
			Return CStr(DataView67.Item(rn).Item(itm))
		End If
	End Function
	''' <summary>
	''' Same conversion as ReadDataView67 but against DataView67_1, so it sees that view's current
	''' filter: a null becomes "", and anything else becomes its CStr text.
	''' </summary>
	Private Function ReadDataView67_1(ByVal rn As Integer, ByVal itm As String) As String
		If IsDBNull(DataView67_1.Item(rn).Item(itm)) Then
			Return ""
		Else
			Return CStr(DataView67_1.Item(rn).Item(itm))
		End If
	End Function

	''' <summary>
	''' Resets the six Layer66 fields to empty strings.
	''' </summary>
	Private Sub Layer66Clear()
		Layer66.Director = ""
		Layer66.PassesYear = ""
		Layer66.PassesMonth = ""
		Layer66.PassesDay = ""
		Layer66.Applicant = ""
		Layer66.Applicant2 = ""
	End Sub

	''' <summary>
	''' Must list the same Layer67 fields that PushTable67 assigns. A field filled there but left
	''' out here would keep stale data whenever the selected property has no record.
	''' </summary>
	Private Sub Layer67Clear()
		Layer67.OwnerKana = ""
		Layer67.OwnerName = ""
		Layer67.OwnerMail = ""
		Layer67.OwnerAddress1 = ""
		Layer67.OwnerAddress2 = ""
		Layer67.OwnerTel = ""
		Layer67.RepreQuolification = ""
		Layer67.RepreRegist1 = ""
		Layer67.RepreNum1 = ""
		Layer67.RepreName = ""
		Layer67.RepreOffice = ""
		Layer67.RepreRegist2 = ""
		Layer67.RepreNum2 = ""
		Layer67.RepreOfficeName = ""
		Layer67.RepreMail = ""
		Layer67.RepreAddress1 = ""
		Layer67.RepreAddress2 = ""
		Layer67.RepreTel = ""
		Layer67.Designer1Quolification = ""
		Layer67.Designer1Regist1 = ""
		Layer67.Designer1Num1 = ""
		Layer67.Designer1Name = ""
		Layer67.Designer1Office = ""
		Layer67.Designer1Regist2 = ""
		Layer67.Designer1Num2 = ""
		Layer67.Designer1OfficeName = ""
		Layer67.Designer1Mail = ""
		Layer67.Designer1Address1 = ""
		Layer67.Designer1Address2 = ""
		Layer67.Designer1Tel = ""
		Layer67.Designer1Books = ""
		Layer67.Designer2Quolification = ""
		Layer67.Designer2Regist1 = ""
		Layer67.Designer2Num1 = ""
		Layer67.Designer2Name = ""
		Layer67.Designer2Office = ""
		Layer67.Designer2Regist2 = ""
		Layer67.Designer2Num2 = ""
		Layer67.Designer2OfficeName = ""
		Layer67.Designer2Mail = ""
		Layer67.Designer2Address1 = ""
		Layer67.Designer2Address2 = ""
		Layer67.Designer2Tel = ""
		Layer67.Designer2Books = ""
		Layer67.Designer3Quolification = ""
		Layer67.Designer3Regist1 = ""
		Layer67.Designer3Num1 = ""
		Layer67.Designer3Name = ""
		Layer67.Designer3Office = ""
		Layer67.Designer3Regist2 = ""
		Layer67.Designer3Num2 = ""
		Layer67.Designer3OfficeName = ""
		Layer67.Designer3Mail = ""
		Layer67.Designer3Address1 = ""
		Layer67.Designer3Address2 = ""
		Layer67.Designer3Tel = ""
		Layer67.Designer3Books = ""
		Layer67.Designer4Quolification = ""
		Layer67.Designer4Regist1 = ""
		Layer67.Designer4Num1 = ""
		Layer67.Designer4Name = ""
		Layer67.Designer4Office = ""
		Layer67.Designer4Regist2 = ""
		Layer67.Designer4Num2 = ""
		Layer67.Designer4OfficeName = ""
		Layer67.Designer4Mail = ""
		Layer67.Designer4Address1 = ""
		Layer67.Designer4Address2 = ""
		Layer67.Designer4Tel = ""
		Layer67.Designer4Books = ""
	End Sub

	''' <summary>
	''' Mirrors the Layer67_1 assignments in PushTable67 one for one, including both SpecDate groups
	''' and Note, so a missing record leaves the whole layer empty.
	''' </summary>
	Private Sub Layer67_1Clear()
		Layer67_1.ConstName = ""
		Layer67_1.ConstRegist = ""
		Layer67_1.ConstNum = ""
		Layer67_1.ConstOfficeName = ""
		Layer67_1.ConstMail = ""
		Layer67_1.ConstAddress1 = ""
		Layer67_1.ConstAddress2 = ""
		Layer67_1.ConstTel = ""
		Layer67_1.InstallationAddress1 = ""
		Layer67_1.InstallationAddress2 = ""
		Layer67_1.InstallationKana = ""
		Layer67_1.InstallationName = ""
		Layer67_1.InstallationUse = ""
		Layer67_1.EquipmentNote = ""
		Layer67_1.StartDateYear = ""
		Layer67_1.StartDateMonth = ""
		Layer67_1.StartDateDay = ""
		Layer67_1.CompletDateYear = ""
		Layer67_1.CompletDateMonth = ""
		Layer67_1.CompletDateDay = ""
		Layer67_1.SpecDate01Num = ""
		Layer67_1.SpecDate01Year = ""
		Layer67_1.SpecDate01Month = ""
		Layer67_1.SpecDate01Day = ""
		Layer67_1.SpecDate01Name = ""
		Layer67_1.SpecDate02Num = ""
		Layer67_1.SpecDate02Year = ""
		Layer67_1.SpecDate02Month = ""
		Layer67_1.SpecDate02Day = ""
		Layer67_1.SpecDate02Name = ""
		Layer67_1.Note = ""
	End Sub

	''' <summary>
	''' Clears all seven check marks first and then checks only the item numbered n, which keeps at
	''' most one item checked.
	''' </summary>
	Private Sub SetMenuItem(ByVal n As Integer)
		Me.MenuItem1.Checked = False
		Me.MenuItem2.Checked = False
		Me.MenuItem3.Checked = False
		Me.MenuItem4.Checked = False
		Me.MenuItem5.Checked = False
		Me.MenuItem6.Checked = False
		Me.MenuItem7.Checked = False

		' Values from 1 to 7 map to MenuItem1 through MenuItem7. Any other value, such as 0 or 8,
		' matches no case and leaves every item unchecked.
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
				Me.MenuItem7.Checked = True
		End Select

	End Sub

End Class
