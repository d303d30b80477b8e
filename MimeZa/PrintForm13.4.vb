' Draws stored application data onto printed pages, and loads one record of a further table into
' memory for later printing. PrintDataLayer14 is called with the print event and a page number.
' Page 1 places the owner, representative and four designer blocks from Layer14. Page 2 places
' contractor, site, structure and schedule data from Layer14_1, together with the ConstArea and
' Constnum totals. Every position is an offset from the shared posx and posy origin and is passed
' to DrawStr, DrawRightStr, DrawPositionStr or DrawCheckMark. PushTable18 narrows DataView18 to
' the selected housing ID and copies the first matching row into Layer18 through ReadDataView18,
' which turns database nulls into empty strings.
Imports System.Drawing.Printing

Partial Public Class PrintForm13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must hold its three counts before page 2 of PrintDataLayer14 is drawn, since that page
    ''' prints each non-zero element as it stands.
    ''' </summary>
    Private Constnum(2) As Integer      '工事種別別工法棟数管理用

    '第四面の印刷
    Private Sub PrintDataLayer14(ByVal e As PrintPageEventArgs, ByVal p As Integer)
        Dim s As String
        Dim no As Integer
        Dim i As Integer

        Dim appx As Single
        Dim appy As Single
        ' Four elements, one per decoded bit, with index 0 holding the lowest bit.
        Dim SiteArray(3) As Integer
        Dim tmp As Integer


        Select Case p
            Case 1
                ' Owner block: five rows from posy + 13.9 to 31.5, each 4.4 below the previous,
                ' all starting at posx + 40. The two address parts are joined with no separator,
                ' so any spacing between them must already be in the stored values.
                appx = posx + 40
                Call DrawStr(e, Layer14.OwnerKana, appx, posy + 13.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.OwnerName, appx, posy + 18.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.OwnerMail, appx, posy + 22.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.OwnerAddress1 & Layer14.OwnerAddress2, appx, posy + 27.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.OwnerTel, appx, posy + 31.5, PrintFontSize, PrintFontBold)

                ' Representative block: qualification, first registration and number share one
                ' line, the name drops 4.4, and office, second registration and number share the
                ' next line. The registration widths differ (21.5 on the first line, 15 on the
                ' second), and the number moves from 120.5 to 121 to match.
                appy = posy + 45.4
                Call DrawPositionStr(e, Layer14.RepreQuolification, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.RepreRegist1, posx + 83.5, appy, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.RepreNum1, posx + 120.5, appy, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.RepreName, posx + 40, posy + 49.8, PrintFontSize, PrintFontBold)
                appy = posy + 54.2
                Call DrawPositionStr(e, Layer14.RepreOffice, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.RepreRegist2, posx + 83.5, appy, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.RepreNum2, posx + 121, appy, PrintFontSize, PrintFontBold)
                appx = posx + 40
                Call DrawStr(e, Layer14.RepreOfficeName, appx, posy + 58.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.RepreMail, appx, posy + 63.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.RepreAddress1 & Layer14.RepreAddress2, appx, posy + 67.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.RepreTel, appx, posy + 71.8, PrintFontSize, PrintFontBold)

                ' Each designer block repeats the representative layout and adds a Books line at
                ' posx + 50. Designer 1 starts at 90.1, which is 44.7 below the representative.
                ' Designers 2 to 4 start at 134.8, 175.1 and 215.4, 40.3 apart, so moving a block
                ' means shifting every y value in it by the same amount.
                appy = posy + 90.1
                Call DrawPositionStr(e, Layer14.Designer1Quolification, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer1Regist1, posx + 83.5, appy, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Num1, posx + 120.5, appy, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Name, posx + 40, posy + 94.5, PrintFontSize, PrintFontBold)
                appy = posy + 98.9
                Call DrawPositionStr(e, Layer14.Designer1Office, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer1Regist2, posx + 83.5, appy, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Num2, posx + 121, appy, PrintFontSize, PrintFontBold)
                appx = posx + 40
                Call DrawStr(e, Layer14.Designer1OfficeName, appx, posy + 103.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Mail, appx, posy + 107.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Address1 & Layer14.Designer1Address2, appx, posy + 112.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Tel, appx, posy + 116.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer1Books, posx + 50, posy + 120.9, PrintFontSize, PrintFontBold)

                appy = posy + 134.8
                Call DrawPositionStr(e, Layer14.Designer2Quolification, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer2Regist1, posx + 83.5, appy, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Num1, posx + 120.5, appy, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Name, posx + 40, posy + 139.2, PrintFontSize, PrintFontBold)
                appy = posy + 143.6
                Call DrawPositionStr(e, Layer14.Designer2Office, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer2Regist2, posx + 83.5, appy, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Num2, posx + 121, appy, PrintFontSize, PrintFontBold)
                appx = posx + 40
                Call DrawStr(e, Layer14.Designer2OfficeName, appx, posy + 148.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Mail, appx, posy + 152.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Address1 & Layer14.Designer2Address2, appx, posy + 156.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Tel, appx, posy + 161.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer2Books, posx + 50, posy + 165.6, PrintFontSize, PrintFontBold)

                appy = posy + 175.1
                Call DrawPositionStr(e, Layer14.Designer3Quolification, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer3Regist1, posx + 83.5, appy, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Num1, posx + 120.5, appy, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Name, posx + 40, posy + 179.5, PrintFontSize, PrintFontBold)
                appy = posy + 183.9
                Call DrawPositionStr(e, Layer14.Designer3Office, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer3Regist2, posx + 83.5, appy, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Num2, posx + 121, appy, PrintFontSize, PrintFontBold)
                appx = posx + 40
                Call DrawStr(e, Layer14.Designer3OfficeName, appx, posy + 188.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Mail, appx, posy + 192.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Address1 & Layer14.Designer3Address2, appx, posy + 197.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Tel, appx, posy + 201.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer3Books, posx + 50, posy + 205.9, PrintFontSize, PrintFontBold)

                appy = posy + 215.4
                Call DrawPositionStr(e, Layer14.Designer4Quolification, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer4Regist1, posx + 83.5, appy, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Num1, posx + 120.5, appy, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Name, posx + 40, posy + 219.8, PrintFontSize, PrintFontBold)
                appy = posy + 224.2
                Call DrawPositionStr(e, Layer14.Designer4Office, posx + 44, appy, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer14.Designer4Regist2, posx + 83.5, appy, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Num2, posx + 121, appy, PrintFontSize, PrintFontBold)
                appx = posx + 40
                Call DrawStr(e, Layer14.Designer4OfficeName, appx, posy + 228.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Mail, appx, posy + 233.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Address1 & Layer14.Designer4Address2, appx, posy + 237.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Tel, appx, posy + 241.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14.Designer4Books, posx + 50, posy + 246.2, PrintFontSize, PrintFontBold)

            Case 2
                ' When the contractor name equals this literal, only that word is printed, 4.4
                ' higher at posy + 9.5, and every other contractor field is skipped even if it
                ' holds data. The comparison is exact, so added spaces send the name to the Else
                ' branch.
                If Layer14_1.ConstName = "未定" Then
                    Call DrawStr(e, "未定", posx + 40, posy + 9.5, PrintFontSize, PrintFontBold)
                Else
                    Call DrawStr(e, Layer14_1.ConstName, posx + 40, posy + 13.9, PrintFontSize, PrintFontBold)
                    appy = posy + 18.3
                    Call DrawPositionStr(e, Layer14_1.ConstRegist, posx + 60, appy, 21.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer14_1.ConstNum, posx + 90.5, appy, PrintFontSize, PrintFontBold)
                    appx = posx + 40
                    Call DrawStr(e, Layer14_1.ConstOfficeName, appx, posy + 22.7, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer14_1.ConstMail, appx, posy + 27.1, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer14_1.ConstAddress1 & Layer14_1.ConstAddress2, appx, posy + 31.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer14_1.ConstTel, appx, posy + 35.9, PrintFontSize, PrintFontBold)
                End If

                ' The site, structure and schedule sections below are printed in both branches.
                appx = posx + 40
                Call DrawStr(e, Layer14_1.SiteAddress11 & Layer14_1.SiteAddress12, appx, posy + 49.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14_1.SiteAddress21 & Layer14_1.SiteAddress22, appx, posy + 54.2, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer14_1.SiteAreaUse, appx, posy + 58.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14_1.SiteAreaOtherAddress, posx + 60, posy + 63.0, PrintFontSize, PrintFontBold)

                s = Layer14_1.StructureClass
                Call DrawPositionStr(e, s, posx + 41, posy + 76.9, 26, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer14_1.StructureClassName, posx + 74, posy + 76.9, PrintFontSize, PrintFontBold)

                ' A height of zero counts as not entered and stays blank. Any other height gets
                ' three decimals, culture group separators and a full-width metre sign, so 12.5
                ' becomes "12.500 ｍ", right-aligned at posx + 55.
                If Layer14_1.StructureHeight <> 0 Then
                    s = String.Format("{0:n3}", Layer14_1.StructureHeight) & " ｍ"
                    Call DrawRightStr(e, s, posx + 55, posy + 81.3, PrintFontSize, PrintFontBold)
                End If

                'チェック用ビットパターン解読
                tmp = Layer14_1.StructureConst1
                ' Takes one of the low four bits of StructureConst1 on each pass: shifting right
                ' by i and masking with 1 leaves bit i, and higher bits are ignored. For example,
                ' 5 (binary 0101) gives SiteArray = {1, 0, 1, 0}.
                For i = 0 To 3
                    no = tmp >> i
                    SiteArray(i) = no And &H1
                Next

                appy = posy + 85.7
                ' Boxes run left to right in descending bit order: bit 3 (value 8) marks the box
                ' at posx + 38.5 and bit 0 marks the one at posx + 78. With 5, the marks land at
                ' 51.5 and 78.
                If SiteArray(3) = 1 Then Call DrawCheckMark(e, posx + 38.5, appy)
                If SiteArray(2) = 1 Then Call DrawCheckMark(e, posx + 51.5, appy)
                If SiteArray(1) = 1 Then Call DrawCheckMark(e, posx + 64.5, appy)
                If SiteArray(0) = 1 Then Call DrawCheckMark(e, posx + 78, appy)


                Call DrawStr(e, Layer14_1.StructureConst2, posx + 97, posy + 85.7, PrintFontSize, PrintFontBold)

                appy = posy + 94.5

                ' Three area totals right-align at posx + 64, 97.5 and 131 (i times 33.5 plus 64),
                ' using the format NumericFmt(1), and a zero total stays blank. ConstArea must
                ' hold at least three elements.
                For i = 0 To 2
                    If ConstArea(i) <> 0 Then
                        s = String.Format(NumericFmt(1), ConstArea(i))
                        Call DrawRightStr(e, s, posx + i * 33.5 + 64, appy, PrintFontSize, PrintFontBold)
                    End If
                Next

                appy = posy + 98.9

                ' Constnum is read at indices 0 to 2. Counts right-align at posx+57, 90.5 and 124,
                ' and zeros stay blank.
                For i = 0 To 2
                    If Constnum(i) <> 0 Then
                        ' The n0 format rounds to a whole number and adds group separators, so
                        ' 1200 prints as "1,200" under a culture that groups with commas.
                        s = String.Format("{0:n0}", Constnum(i))
                        Call DrawRightStr(e, s, posx + i * 33.5 + 57, appy, PrintFontSize, PrintFontBold)
                    End If
                Next

                Call DrawStr(e, Layer14_1.StructureOther, posx + 55, posy + 103.3, PrintFontSize, PrintFontBold)


                appy = posy + 112.8
                ' Each start-date part prints only when non-empty and right-aligns at 61, 70.5 or
                ' 80.5, so parts with differing digit counts line up on their right edges.
                If Layer14_1.StartDateYear <> "" Then
                    Call DrawRightStr(e, Layer14_1.StartDateYear, posx + 61, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.StartDateMonth <> "" Then
                    Call DrawRightStr(e, Layer14_1.StartDateMonth, posx + 70.5, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.StartDateDay <> "" Then
                    Call DrawRightStr(e, Layer14_1.StartDateDay, posx + 80.5, appy, PrintFontSize, PrintFontBold)
                End If

                ' Completion date uses the same three columns as the start date, 9.5 lower.
                appy = posy + 122.3
                If Layer14_1.CompletDateYear <> "" Then
                    Call DrawRightStr(e, Layer14_1.CompletDateYear, posx + 61, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.CompletDateMonth <> "" Then
                    Call DrawRightStr(e, Layer14_1.CompletDateMonth, posx + 70.5, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.CompletDateDay <> "" Then
                    Call DrawRightStr(e, Layer14_1.CompletDateDay, posx + 80.5, appy, PrintFontSize, PrintFontBold)
                End If

                appy = posy + 136.2
                ' First special-date row: the number goes at 18 and the year, month and day at
                ' 39.5, 51 and 62.5, each only if non-empty. The name at 77 is drawn whether or
                ' not it is empty.
                If Layer14_1.SpecDate01Num <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate01Num, posx + 18, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate01Year <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate01Year, posx + 39.5, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate01Month <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate01Month, posx + 51, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate01Day <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate01Day, posx + 62.5, appy, PrintFontSize, PrintFontBold)
                End If
                Call DrawStr(e, Layer14_1.SpecDate01Name, posx + 77, appy, PrintFontSize, PrintFontBold)

                ' Second special-date row repeats the first row's columns, 4.4 lower.
                appy = posy + 140.6
                If Layer14_1.SpecDate02Num <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate02Num, posx + 18, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate02Year <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate02Year, posx + 39.5, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate02Month <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate02Month, posx + 51, appy, PrintFontSize, PrintFontBold)
                End If
                If Layer14_1.SpecDate02Day <> "" Then
                    Call DrawRightStr(e, Layer14_1.SpecDate02Day, posx + 62.5, appy, PrintFontSize, PrintFontBold)
                End If
                Call DrawStr(e, Layer14_1.SpecDate02Name, posx + 77, appy, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer14_1.Permission, posx + 40, posy + 150.1, PrintFontSize, PrintFontBold)
        End Select


    End Sub

    '補正事項　
    Private Sub PushTable18()
        Dim str As String
        Dim cnt As Integer

        '*** 補正事項 ***
        str = "HousingID = " & SelectIndex
        DataView18.RowFilter = str
        cnt = DataView18.Count

        If cnt > 0 Then
            Layer18.Director = ReadDataView18(0, "Director")
            Layer18.PassesYear = ReadDataView18(0, "PassesYear")
            Layer18.PassesMonth = ReadDataView18(0, "PassesMonth")
            Layer18.PassesDay = ReadDataView18(0, "PassesDay")
            Layer18.Applicant = ReadDataView18(0, "Applicant")
            Layer18.Applicant2 = ReadDataView18(0, "Applicant2")
            Layer18.BondNumber = ReadDataView18(0, "BondNumber")
            Layer18.BondDateYear = ReadDataView18(0, "BondDateYear")
            Layer18.BondDateMonth = ReadDataView18(0, "BondDateMonth")
            Layer18.BondDateDay = ReadDataView18(0, "BondDateDay")
            Layer18.BonderName = ReadDataView18(0, "BonderName")
            Layer18.BondNote = ReadDataView18(0, "BondNote")
        Else
            Layer18Clear()
        End If

    End Sub


    ''' <summary>
    ''' Returns column itm of row rn of the filtered view as a string, giving an empty string for a
    ''' database null. Non-null values go through Visual Basic's implicit conversion, so a stored
    ''' number 3 comes back as "3". rn must be below DataView18.Count, which PushTable18 ensures by
    ''' reading row 0 only after checking cnt &gt; 0.
    ''' </summary>
    Private Function ReadDataView18(ByVal rn As Integer, ByVal itm As String) As String

        If IsDBNull(DataView18(rn).Item(itm)) Then
            ReadDataView18 = ""
        Else
            ReadDataView18 = DataView18(rn).Item(itm)
        End If

    End Function

End Class
