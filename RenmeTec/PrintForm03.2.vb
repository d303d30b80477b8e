' Prints the stored values of two form layers onto a page during a PrintPage event and loads one
' of those layers from a filtered data view. Each value is placed at a fixed offset from posx and
' posy. PrintDataLayer66 reads Layer66, and PrintDataLayer67 reads Layer67 or Layer67_1 depending
' on the page number. PushTable66 fills Layer66 from the DataView66 row whose HousingID equals
' SelectIndex, and ReadDataView66 turns database nulls into empty strings. PushTable66 must run
' before PrintDataLayer66 for the printed values to match the selected record.
Partial Public Class PrintForm03
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Draws the director, a year/month/day triple and two applicant lines, reading only Layer66,
	''' which PushTable66 fills.
	''' </summary>
	Private Sub PrintDataLayer66(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		DrawStr(e, Layer66.Director, posx + 62, posy + 75, PrintFontSize, PrintFontBold)

		' The year, month and day sit on one row at x offsets 113.5, 124.5 and 135.5, which are 11
		' apart. An empty part is skipped entirely, so a record with only a year draws one call
		' and leaves the month and day boxes blank.
		Dim yy As Single = posy + 85
		If Layer66.PassesYear <> "" Then DrawRightStr(e, Layer66.PassesYear, posx + 113.5, yy, PrintFontSize, PrintFontBold)
		If Layer66.PassesMonth <> "" Then DrawRightStr(e, Layer66.PassesMonth, posx + 124.5, yy, PrintFontSize, PrintFontBold)
		If Layer66.PassesDay <> "" Then DrawRightStr(e, Layer66.PassesDay, posx + 135.5, yy, PrintFontSize, PrintFontBold)

		' The second applicant line is placed 5 below the first so that a long applicant entry can
		' continue on it.
		DrawStr(e, Layer66.Applicant, posx + 33, posy + 100, PrintFontSize, PrintFontBold)
		DrawStr(e, Layer66.Applicant2, posx + 33, posy + 105, PrintFontSize, PrintFontBold)
	End Sub

	''' <summary>
	''' p picks the page: 1 draws the owner, the representative and four designer blocks from
	''' Layer67, 2 draws the construction and installation data from Layer67_1, and any other value
	''' draws nothing.
	''' </summary>
	Private Sub PrintDataLayer67(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)
		Dim xx As Single, yy As Single

		Select Case p
			' Owner rows step down by 4.4 from 13.9 to 31.5, the same row pitch used throughout
			' both pages.
			Case 1
				xx = posx + 40
				DrawStr(e, Layer67.OwnerKana, xx, posy + 13.9, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.OwnerName, xx, posy + 18.3, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.OwnerMail, xx, posy + 22.7, PrintFontSize, PrintFontBold)
				' The two address parts are joined into one string and printed on a single row.
				DrawStr(e, Layer67.OwnerAddress1 + Layer67.OwnerAddress2, xx, posy + 27.1, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.OwnerTel, xx, posy + 31.5, PrintFontSize, PrintFontBold)

				yy = posy + 45.4
				' Representative block: two rows that each hold a qualification at +44, a
				' registration at +83.5 and a number at +120.5 or +121. DrawPositionStr gets an
				' extra value per column (11, 21.5 or 15) that DrawStr does not take.
				DrawPositionStr(e, Layer67.RepreQuolification, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.RepreRegist1, posx + 83.5, yy, 21.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.RepreNum1, posx + 120.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.RepreName, posx + 40, posy + 49.8, PrintFontSize, PrintFontBold)
				yy = posy + 54.2
				DrawPositionStr(e, Layer67.RepreOffice, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.RepreRegist2, posx + 83.5, yy, 15, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.RepreNum2, posx + 121, yy, PrintFontSize, PrintFontBold)

				xx = posx + 40
				' Office, mail, address and tel continue the 4.4 pitch below the second
				' representative row, from 58.6 to 71.8.
				DrawStr(e, Layer67.RepreOfficeName, xx, posy + 58.6, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.RepreMail, xx, posy + 63, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.RepreAddress1 + Layer67.RepreAddress2, xx, posy + 67.4, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.RepreTel, xx, posy + 71.8, PrintFontSize, PrintFontBold)

				'設計者1
				yy = posy + 90.1
				' Each designer block repeats the representative layout and adds a Books row 30.8
				' below the block start, e.g. 90.1 + 30.8 = 120.9.
				DrawPositionStr(e, Layer67.Designer1Quolification, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer1Regist1, posx + 83.5, yy, 21.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Num1, posx + 120.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Name, posx + 40, posy + 94.5, PrintFontSize, PrintFontBold)
				yy = posy + 98.9
				DrawPositionStr(e, Layer67.Designer1Office, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer1Regist2, posx + 83.5, yy, 15, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Num2, posx + 121, yy, PrintFontSize, PrintFontBold)

				xx = posx + 40
				DrawStr(e, Layer67.Designer1OfficeName, xx, posy + 103.3, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Mail, xx, posy + 107.7, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Address1 + Layer67.Designer1Address2, xx, posy + 112.1, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Tel, xx, posy + 116.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer1Books, posx + 50, posy + 120.9, PrintFontSize, PrintFontBold)

				'設計者の2
				yy = posy + 134.8
				' Designer 2 starts 44.7 below designer 1, but designers 3 and 4 start 40.3 apart
				' (175.1, 215.4), so a shift applied to one block does not carry over to the
				' others.
				DrawPositionStr(e, Layer67.Designer2Quolification, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer2Regist1, posx + 83.5, yy, 21.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Num1, posx + 120.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Name, posx + 40, posy + 139.2, PrintFontSize, PrintFontBold)
				yy = posy + 143.6
				DrawPositionStr(e, Layer67.Designer2Office, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer2Regist2, posx + 83.5, yy, 15, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Num2, posx + 121, yy, PrintFontSize, PrintFontBold)

				xx = posx + 40
				DrawStr(e, Layer67.Designer2OfficeName, xx, posy + 148, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Mail, xx, posy + 152.4, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Address1 + Layer67.Designer2Address2, xx, posy + 156.8, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Tel, xx, posy + 161.2, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer2Books, posx + 50, posy + 165.6, PrintFontSize, PrintFontBold)

				'設計者3
				yy = posy + 175.1
				' Designer 3 block, same inner offsets as designer 1, starting at 175.1.
				DrawPositionStr(e, Layer67.Designer3Quolification, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer3Regist1, posx + 83.5, yy, 21.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Num1, posx + 120.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Name, posx + 40, posy + 179.5, PrintFontSize, PrintFontBold)
				yy = posy + 183.9
				DrawPositionStr(e, Layer67.Designer3Office, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer3Regist2, posx + 83.5, yy, 15, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Num2, posx + 121, yy, PrintFontSize, PrintFontBold)

				xx = posx + 40
				DrawStr(e, Layer67.Designer3OfficeName, xx, posy + 188.3, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Mail, xx, posy + 192.7, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Address1 + Layer67.Designer3Address2, xx, posy + 197.1, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Tel, xx, posy + 201.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer3Books, posx + 50, posy + 205.9, PrintFontSize, PrintFontBold)

				'設計者4
				yy = posy + 215.4
				' Designer 4 block, starting at 215.4; its Books row at 246.2 is the lowest item
				' on page 1.
				DrawPositionStr(e, Layer67.Designer4Quolification, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer4Regist1, posx + 83.5, yy, 21.5, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Num1, posx + 120.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Name, posx + 40, posy + 219.8, PrintFontSize, PrintFontBold)
				yy = posy + 224.2
				DrawPositionStr(e, Layer67.Designer4Office, posx + 44, yy, 11, PrintFontSize, PrintFontBold)
				DrawPositionStr(e, Layer67.Designer4Regist2, posx + 83.5, yy, 15, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Num2, posx + 121, yy, PrintFontSize, PrintFontBold)

				xx = posx + 40
				DrawStr(e, Layer67.Designer4OfficeName, xx, posy + 228.6, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Mail, xx, posy + 233, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Address1 + Layer67.Designer4Address2, xx, posy + 237.4, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Tel, xx, posy + 241.8, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67.Designer4Books, posx + 50, posy + 246.2, PrintFontSize, PrintFontBold)

			' Page 2 reads Layer67_1 instead of Layer67.
			Case 2
				'施工
				If Layer67_1.ConstName = "未定" Then
					' An undecided constructor prints only the literal at y 9.5, above the normal
					' 13.9 name row, and skips the registration, office and contact rows.
					DrawStr(e, "未定", posx + 40, posy + 9.5, PrintFontSize, PrintFontBold)
				Else
					' Constructor registration and number share row 18.3, and the contact rows
					' follow at the 4.4 pitch.
					DrawStr(e, Layer67_1.ConstName, posx + 40, posy + 13.9, PrintFontSize, PrintFontBold)
					yy = posy + 18.3
					DrawPositionStr(e, Layer67_1.ConstRegist, posx + 60, yy, 21.5, PrintFontSize, PrintFontBold)
					DrawStr(e, Layer67_1.ConstNum, posx + 90.5, yy, PrintFontSize, PrintFontBold)
					xx = posx + 40
					DrawStr(e, Layer67_1.ConstOfficeName, xx, posy + 22.7, PrintFontSize, PrintFontBold)
					DrawStr(e, Layer67_1.ConstMail, xx, posy + 27.1, PrintFontSize, PrintFontBold)
					DrawStr(e, Layer67_1.ConstAddress1 + Layer67_1.ConstAddress2, xx, posy + 31.5, PrintFontSize, PrintFontBold)
					DrawStr(e, Layer67_1.ConstTel, xx, posy + 35.9, PrintFontSize, PrintFontBold)
				End If

				' The installation section prints in both branches, starting at 49.8 below the
				' constructor rows.
				xx = posx + 40
				DrawStr(e, Layer67_1.InstallationAddress1 + Layer67_1.InstallationAddress2, xx, posy + 49.8, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67_1.InstallationKana, xx, posy + 54.2, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67_1.InstallationName, xx, posy + 58.6, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67_1.InstallationUse, xx, posy + 63, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67_1.EquipmentNote, posx + 55, posy + 72.5, PrintFontSize, PrintFontBold)

				yy = posy + 82
				' Start and completion dates use the same x columns (61, 70.5, 80.5) on rows 82
				' and 91.5, and each empty part is left undrawn.
				If Layer67_1.StartDateYear <> "" Then DrawRightStr(e, Layer67_1.StartDateYear, posx + 61, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.StartDateMonth <> "" Then DrawRightStr(e, Layer67_1.StartDateMonth, posx + 70.5, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.StartDateDay <> "" Then DrawRightStr(e, Layer67_1.StartDateDay, posx + 80.5, yy, PrintFontSize, PrintFontBold)

				yy = posy + 91.5
				If Layer67_1.CompletDateYear <> "" Then DrawRightStr(e, Layer67_1.CompletDateYear, posx + 61, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.CompletDateMonth <> "" Then DrawRightStr(e, Layer67_1.CompletDateMonth, posx + 70.5, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.CompletDateDay <> "" Then DrawRightStr(e, Layer67_1.CompletDateDay, posx + 80.5, yy, PrintFontSize, PrintFontBold)

				yy = posy + 105.4
				' Two specific-date rows at 105.4 and 109.8. The number and the date parts are
				' drawn only when non-empty, while the name at +77 is always passed to DrawStr.
				If Layer67_1.SpecDate01Num <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Num, posx + 18, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.SpecDate01Year <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Year, posx + 39.5, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.SpecDate01Month <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Month, posx + 51, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.SpecDate01Day <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Day, posx + 62.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67_1.SpecDate01Name, posx + 77, yy, PrintFontSize, PrintFontBold)
				yy = posy + 109.8
				If Layer67_1.SpecDate02Num <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Num, posx + 18, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.SpecDate02Year <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Year, posx + 39.5, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.SpecDate02Month <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Month, posx + 51, yy, PrintFontSize, PrintFontBold)
				If Layer67_1.SpecDate02Day <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Day, posx + 62.5, yy, PrintFontSize, PrintFontBold)
				DrawStr(e, Layer67_1.SpecDate02Name, posx + 77, yy, PrintFontSize, PrintFontBold)

				' The free-text note is printed last on page 2, at y 119.3.
				DrawStr(e, Layer67_1.Note, posx + 20, posy + 119.3, PrintFontSize, PrintFontBold)
		End Select
	End Sub

	''' <summary>
	''' Builds a filter such as "HousingID = 12" from SelectIndex and replaces any earlier
	''' RowFilter, so DataView66 keeps that filter after this call.
	''' </summary>
	Private Sub PushTable66()
		Dim s As String = "HousingID = " & SelectIndex
		DataView66.RowFilter = s
		Dim n As Integer
		' Only row 0 is copied even when several rows match, and no match calls Layer66Clear so
		' values from an earlier record are not printed.
		n = DataView66.Count
		If n > 0 Then
			Layer66.Director = ReadDataView66(0, "Director")
			Layer66.PassesYear = ReadDataView66(0, "PassesYear")
			Layer66.PassesMonth = ReadDataView66(0, "PassesMonth")
			Layer66.PassesDay = ReadDataView66(0, "PassesDay")
			Layer66.Applicant = ReadDataView66(0, "Applicant")
			Layer66.Applicant2 = ReadDataView66(0, "Applicant2")
		Else
			Layer66Clear()
		End If
	End Sub

	''' <summary>
	''' Reads column itm of row rn in the filtered view and returns "" for DBNull so that the
	''' &lt;&gt; "" checks in the print methods treat missing values as blank. PushTable66 calls it
	''' only with row 0 after confirming Count &gt; 0.
	''' </summary>
	Private Function ReadDataView66(ByVal rn As Integer, ByVal itm As String) As String
		If IsDBNull(DataView66.Item(rn).Item(itm)) Then
			ReadDataView66 = ""
		Else
			ReadDataView66 = CStr(DataView66.Item(rn).Item(itm))
		End If
	End Function

End Class
