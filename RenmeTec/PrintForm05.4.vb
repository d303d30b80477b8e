' Prints the facility and administration data of one housing record onto a Windows Forms print
' page, and loads the administration fields for the selected record from a data view.
' PrintDataLayer14 reads values already held in Layer14 and Layer14_1 and places each one at a
' fixed offset from the shared origin posx/posy through the DrawStr, DrawPositionStr, DrawRightStr
' and DrawCheckMark helpers; the page argument chooses which set is drawn. PushTable13 filters
' DataView13 to the HousingID in SelectIndex and copies the first matching row into Layer13
' through ReadDataView13, which turns database nulls into empty strings. The filter must be set
' before any ReadDataView13 call, because its row index counts only filtered rows.
Partial Public Class PrintForm05
    Inherits System.Windows.Forms.Form


#Region "FacilitySection.rep"
    ''' <summary>
    ''' Draws one page of the facility section: p = 1 prints the owner, representative and four
    ''' designer blocks from Layer14, p = 2 prints the constructor, site, structure, area and date
    ''' fields from Layer14_1, and any other p draws nothing. Every coordinate is an offset from
    ''' posx/posy, so changing either origin shifts every item together.
    ''' </summary>
    Private Sub PrintDataLayer14(ByVal e As Printing.PrintPageEventArgs, ByVal p As Integer)
        Dim num As Int32
        Dim temp As Int32
        Dim dispstr As String
        Dim i As Int32

        ' Receives the four low bits of StructureConst1 on page 2; index 0 holds the lowest bit.
        Dim btsu As Int32() = New Int32() {0, 0, 0, 0}
        Dim oft As Single
        Dim stt As Single

        Select Case p
            Case 1

                ' Text lines within a block are 4.4 units apart (13.9, 18.3, 22.7, 27.1, 31.5),
                ' and the values start at posx + 40.
                stt = posx + 40.0F

                DrawStr(e, Layer14.OwnerKana, stt, posy + 13.9F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.OwnerName, stt, posy + 18.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.OwnerMail, stt, posy + 22.7F, PrintFontSize, PrintFontBold)
                ' The two address halves are joined with no separator, so any space between them
                ' must already be in the stored values.
                DrawStr(e, Layer14.OwnerAddress1 & Layer14.OwnerAddress2, stt, posy + 27.1F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.OwnerTel, stt, posy + 31.5F, PrintFontSize, PrintFontBold)

                ' The first qualification and registration row: DrawPositionStr takes a fifth
                ' value (11.0, then 21.5) that DrawStr lacks, and the number follows at a fixed x
                ' of 120.5.
                oft = posy + 45.4F
                DrawPositionStr(e, Layer14.RepreQuolification, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.RepreRegist1, posx + 83.5F, oft, 21.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.RepreNum1, posx + 120.5F, oft, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14.RepreName, posx + 40.0F, posy + 49.8F, PrintFontSize, PrintFontBold)

                ' The second registration row repeats the first but passes 15.0 instead of 21.5,
                ' and its number sits at 121.0 instead of 120.5.
                oft = posy + 54.2F
                DrawPositionStr(e, Layer14.RepreOffice, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.RepreRegist2, posx + 83.5F, oft, 15.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.RepreNum2, posx + 121.0F, oft, PrintFontSize, PrintFontBold)

                stt = posx + 40.0F

                DrawStr(e, Layer14.RepreOfficeName, stt, posy + 58.6F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.RepreMail, stt, posy + 63.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.RepreAddress1 & Layer14.RepreAddress2, stt, posy + 67.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.RepreTel, stt, posy + 71.8F, PrintFontSize, PrintFontBold)

                ' The designer 1 block repeats the representative layout 44.7 units lower (45.4 to
                ' 90.1) and adds a books line at x + 50 below the phone line.
                oft = posy + 90.1F
                DrawPositionStr(e, Layer14.Designer1Quolification, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer1Regist1, posx + 83.5F, oft, 21.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer1Num1, posx + 120.5F, oft, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14.Designer1Name, posx + 40.0F, posy + 94.5F, PrintFontSize, PrintFontBold)

                oft = posy + 98.9F
                DrawPositionStr(e, Layer14.Designer1Office, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer1Regist2, posx + 83.5F, oft, 15.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer1Num2, posx + 121.0F, oft, PrintFontSize, PrintFontBold)

                stt = posx + 40.0F

                DrawStr(e, Layer14.Designer1OfficeName, stt, posy + 103.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer1Mail, stt, posy + 107.7F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer1Address1 & Layer14.Designer1Address2, stt, posy + 112.1F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer1Tel, stt, posy + 116.5F, PrintFontSize, PrintFontBold)

                ' Books lines start 10 units right of the other values (x + 50 against x + 40).
                DrawStr(e, Layer14.Designer1Books, posx + 50.0F, posy + 120.9F, PrintFontSize, PrintFontBold)

                ' Designer 2 sits another 44.7 units down (90.1 to 134.8); from here on the name
                ' line follows the registration row directly.
                oft = posy + 134.8F
                DrawPositionStr(e, Layer14.Designer2Quolification, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer2Regist1, posx + 83.5F, oft, 21.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer2Num1, posx + 120.5F, oft, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer2Name, posx + 40.0F, posy + 139.2F, PrintFontSize, PrintFontBold)

                oft = posy + 143.6F
                DrawPositionStr(e, Layer14.Designer2Office, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer2Regist2, posx + 83.5F, oft, 15.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer2Num2, posx + 121.0F, oft, PrintFontSize, PrintFontBold)

                stt = posx + 40.0F

                DrawStr(e, Layer14.Designer2OfficeName, stt, posy + 148.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer2Mail, stt, posy + 152.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer2Address1 & Layer14.Designer2Address2, stt, posy + 156.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer2Tel, stt, posy + 161.2F, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14.Designer2Books, posx + 50.0F, posy + 165.6F, PrintFontSize, PrintFontBold)

                ' From designer 3 on, the block pitch drops to 40.3 (134.8 to 175.1 to 215.4), so
                ' these offsets cannot be rebuilt from a single step value.
                oft = posy + 175.1F
                DrawPositionStr(e, Layer14.Designer3Quolification, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer3Regist1, posx + 83.5F, oft, 21.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer3Num1, posx + 120.5F, oft, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer3Name, posx + 40.0F, posy + 179.5F, PrintFontSize, PrintFontBold)

                oft = posy + 183.9F
                DrawPositionStr(e, Layer14.Designer3Office, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer3Regist2, posx + 83.5F, oft, 15.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer3Num2, posx + 121.0F, oft, PrintFontSize, PrintFontBold)

                stt = posx + 40.0F

                DrawStr(e, Layer14.Designer3OfficeName, stt, posy + 188.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer3Mail, stt, posy + 192.7F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer3Address1 & Layer14.Designer3Address2, stt, posy + 197.1F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer3Tel, stt, posy + 201.5F, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14.Designer3Books, posx + 50.0F, posy + 205.9F, PrintFontSize, PrintFontBold)

                oft = posy + 215.4F
                DrawPositionStr(e, Layer14.Designer4Quolification, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer4Regist1, posx + 83.5F, oft, 21.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer4Num1, posx + 120.5F, oft, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer4Name, posx + 40.0F, posy + 219.8F, PrintFontSize, PrintFontBold)

                oft = posy + 224.2F
                DrawPositionStr(e, Layer14.Designer4Office, posx + 44.0F, oft, 11.0F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer14.Designer4Regist2, posx + 83.5F, oft, 15.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer4Num2, posx + 121.0F, oft, PrintFontSize, PrintFontBold)

                stt = posx + 40.0F

                DrawStr(e, Layer14.Designer4OfficeName, stt, posy + 228.6F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer4Mail, stt, posy + 233.0F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer4Address1 & Layer14.Designer4Address2, stt, posy + 237.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14.Designer4Tel, stt, posy + 241.8F, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14.Designer4Books, posx + 50.0F, posy + 246.2F, PrintFontSize, PrintFontBold)

            Case 2

                ' The comparison with "未定" is exact. On a match only that word is printed, at y +
                ' 9.5 instead of the usual 13.9, and the registration, office, mail, address and
                ' phone lines are all skipped.
                If Layer14_1.ConstName = "未定" Then
                    DrawStr(e, "未定", posx + 40.0F, posy + 9.5F, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer14_1.ConstName, posx + 40.0F, posy + 13.9F, PrintFontSize, PrintFontBold)
                    oft = posy + 18.3F
                    ' The constructor registration uses x + 60 and x + 90.5, not the 83.5 and
                    ' 120.5 columns of page 1.
                    DrawPositionStr(e, Layer14_1.ConstRegist, posx + 60.0F, oft, 21.5F, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer14_1.ConstNum, posx + 90.5F, oft, PrintFontSize, PrintFontBold)

                    stt = posx + 40.0F
                    DrawStr(e, Layer14_1.ConstOfficeName, stt, posy + 22.7F, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer14_1.ConstMail, stt, posy + 27.1F, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer14_1.ConstAddress1 & Layer14_1.ConstAddress2, stt, posy + 31.5F, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer14_1.ConstTel, stt, posy + 35.9F, PrintFontSize, PrintFontBold)
                End If

                ' The site and structure sections below are printed whether or not the constructor
                ' is "未定".
                stt = posx + 40.0F

                DrawStr(e, Layer14_1.SiteAddress11 & Layer14_1.SiteAddress12, stt, posy + 49.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14_1.SiteAddress21 & Layer14_1.SiteAddress22, stt, posy + 54.2F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer14_1.SiteAreaUse, stt, posy + 58.6F, PrintFontSize, PrintFontBold)
                ' The other-area line starts 20 units right of the site lines above it.
                DrawStr(e, Layer14_1.SiteAreaOtherAddress, posx + 60.0F, posy + 63.0F, PrintFontSize, PrintFontBold)

                ' The structure class and its name share y + 76.9; the name starts at x + 74.
                dispstr = Layer14_1.StructureClass
                DrawPositionStr(e, dispstr, posx + 41.0F, posy + 76.9F, 26.0F, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14_1.StructureClassName, posx + 74.0F, posy + 76.9F, PrintFontSize, PrintFontBold)

                ' A height of zero counts as not entered and leaves the field blank. Otherwise
                ' "{0:n3}" gives three decimals with group separators in the current culture, so
                ' 12.5 becomes "12.500 ｍ", which is passed to DrawRightStr at x + 55.
                If Layer14_1.StructureHeight <> 0 Then
                    dispstr = String.Format("{0:n3}", Layer14_1.StructureHeight) & " ｍ"
                    DrawRightStr(e, dispstr, posx + 55.0F, posy + 81.3F, PrintFontSize, PrintFontBold)
                End If

                ' Splits the four low bits of StructureConst1 into btsu, and higher bits are
                ' ignored. For example, 5 (binary 0101) gives btsu = {1, 0, 1, 0}.
                num = Layer14_1.StructureConst1
                For i = 0 To 3
                    temp = num >> i

                    btsu(i) = temp And &H1

                Next

                ' The boxes run from the highest bit on the left to the lowest on the right: bit 3
                ' at x + 38.5, bit 2 at 51.5, bit 1 at 64.5 and bit 0 at 78.0. With 5, marks
                ' appear at 51.5 and 78.0.
                oft = posy + 85.7F
                If btsu(3) = 1 Then
                    DrawCheckMark(e, posx + 38.5F, oft)
                End If
                If btsu(2) = 1 Then
                    DrawCheckMark(e, posx + 51.5F, oft)
                End If
                If btsu(1) = 1 Then
                    DrawCheckMark(e, posx + 64.5F, oft)
                End If
                If btsu(0) = 1 Then
                    DrawCheckMark(e, posx + 78.0F, oft)
                End If

                ' Free text beside the check boxes is drawn even when it is empty.
                DrawStr(e, Layer14_1.StructureConst2, posx + 97.0F, posy + 85.7F, PrintFontSize, PrintFontBold)

                ' Three area columns 33.5 units apart, at posx + 64.0, 97.5 and 131.0 for i = 0, 1
                ' and 2. A zero entry is left blank instead of printed as 0, and the format string
                ' comes from NumericFmt(1).
                oft = posy + 94.5F
                For i = 0 To 2
                    If ConstArea(i) = 0 Then

                    Else
                        dispstr = String.Format(NumericFmt(1), ConstArea(i))
                        DrawRightStr(e, dispstr, posx + i * 33.5F + 64.0F, oft, PrintFontSize, PrintFontBold)
                    End If
                Next

                ' The count row uses the same 33.5 pitch but starts 7 units further left (57.0,
                ' 90.5, 124.0). "{0:n0}" prints no decimals and adds group separators, so 1234
                ' becomes "1,234" in a culture that uses commas.
                oft = posy + 98.9F
                For i = 0 To 2
                    If Constnum(i) = 0 Then

                    Else
                        dispstr = String.Format("{0:n0}", Constnum(i))
                        DrawRightStr(e, dispstr, posx + i * 33.5F + 57.0F, oft, PrintFontSize, PrintFontBold)
                    End If
                Next

                DrawStr(e, Layer14_1.StructureOther, posx + 55.0F, posy + 103.3F, PrintFontSize, PrintFontBold)

                ' Each date part is skipped when empty. In Visual Basic a Nothing string also
                ' compares equal to "", so unset parts are skipped too. The start and completion
                ' dates share the columns 61.0, 70.5 and 80.5 and differ only in y.
                oft = posy + 112.8F
                If Layer14_1.StartDateYear <> "" Then
                    DrawRightStr(e, Layer14_1.StartDateYear, posx + 61.0F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.StartDateMonth <> "" Then
                    DrawRightStr(e, Layer14_1.StartDateMonth, posx + 70.5F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.StartDateDay <> "" Then
                    DrawRightStr(e, Layer14_1.StartDateDay, posx + 80.5F, oft, PrintFontSize, PrintFontBold)
                End If

                oft = posy + 122.3F
                If Layer14_1.CompletDateYear <> "" Then
                    DrawRightStr(e, Layer14_1.CompletDateYear, posx + 61.0F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.CompletDateMonth <> "" Then
                    DrawRightStr(e, Layer14_1.CompletDateMonth, posx + 70.5F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.CompletDateDay <> "" Then
                    DrawRightStr(e, Layer14_1.CompletDateDay, posx + 80.5F, oft, PrintFontSize, PrintFontBold)
                End If

                ' Two special-date rows 4.4 units apart, each with a number at x + 18 and year,
                ' month and day at 39.5, 51.0 and 62.5. Unlike those parts, the name at x + 77 is
                ' drawn without an empty check.
                oft = posy + 136.2F
                If Layer14_1.SpecDate01Num <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate01Num, posx + 18.0F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate01Year <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate01Year, posx + 39.5F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate01Month <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate01Month, posx + 51.0F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate01Day <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate01Day, posx + 62.5F, oft, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer14_1.SpecDate01Name, posx + 77.0F, oft, PrintFontSize, PrintFontBold)

                oft = posy + 140.6F
                If Layer14_1.SpecDate02Num <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate02Num, posx + 18.0F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate02Year <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate02Year, posx + 39.5F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate02Month <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate02Month, posx + 51.0F, oft, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate02Day <> "" Then
                    DrawRightStr(e, Layer14_1.SpecDate02Day, posx + 62.5F, oft, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer14_1.SpecDate02Name, posx + 77.0F, oft, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer14_1.Permission, posx + 40.0F, posy + 150.1F, PrintFontSize, PrintFontBold)

        End Select

    End Sub

#End Region
#Region "AdminSection.rep"

    ''' <summary>
    ''' Fills Layer13 with the administration fields of the record chosen by SelectIndex, or resets
    ''' Layer13 when no row matches.
    ''' </summary>
    Private Sub PushTable13()
        Dim filter As String
        Dim rc As Int32
        ' SelectIndex is inserted into the filter as text. The filter stays on DataView13 after
        ' this method returns, so later reads through DataView13 see only the matching rows.
        filter = "HousingID = " & SelectIndex
        DataView13.RowFilter = filter
        rc = DataView13.Count
        ' Only the first matching row is read, and any further rows with the same HousingID are
        ' ignored.
        If rc > 0 Then

            ' Row index 0 counts within the filtered view, which is why RowFilter must be set
            ' before these reads.
            Layer13.Director = ReadDataView13(0, "Director")
            Layer13.PassesYear = ReadDataView13(0, "PassesYear")
            Layer13.PassesMonth = ReadDataView13(0, "PassesMonth")
            Layer13.PassesDay = ReadDataView13(0, "PassesDay")
            Layer13.Applicant = ReadDataView13(0, "Applicant")
            Layer13.Applicant2 = ReadDataView13(0, "Applicant2")

        Else

            ' Without this reset, the values of a previously selected record would stay in Layer13
            ' and be printed for a record that has none.
            Layer13Clear()

        End If

    End Sub
    ''' <summary>
    ''' Returns column itm of row rn in DataView13 as it is currently filtered, mapping DBNull to ""
    ''' so that callers always get a string. rn must be below DataView13.Count.
    ''' </summary>
    Private Function ReadDataView13(ByVal rn As Int32, ByVal itm As String) As String
        Dim temp As String

        If IsDBNull(DataView13(rn).Item(itm)) Then
            temp = ""
        Else
            ' A non-null value is converted to String implicitly, so a numeric cell holding 3
            ' comes back as "3".
            temp = DataView13.Item(rn).Item(itm)
        End If

        Return temp

    End Function
#End Region
End Class
