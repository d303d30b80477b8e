' Draws parts of a printed application form onto a PrintPageEventArgs page. PrintLayer12_1 lays
' down the fixed labels, dividers and empty check boxes for one page. PrintDataLayer12 writes
' values from the Layer12 and Layer12_1 records, and PrintDataLayer17 writes values from Layer17.
' Every coordinate is an offset from the shared posx and posy fields, so moving a whole form means
' changing those two fields. Moving a single field means changing both the label call and the
' value call that share its offsets.
Option Strict Off
Option Explicit On

Imports EasyAppliLib
Partial Public Class PrintForm12
	Inherits System.Windows.Forms.Form
	
	
	
    ''' <summary>
    ''' Draws the fixed template that PrintDataLayer12 fills when p is 2: eight dividers, four empty
    ''' check boxes and the headings for sections 4 to 10, all at size 9 with a final argument of 1.
    ''' Rows step down by 4.4 (9.5, 13.9, 18.3, ...), with an extra gap at each divider.
    ''' PrintDataLayer12 places values on these same y offsets, so a change here needs the matching
    ''' change there.
    ''' </summary>
    Private Sub PrintLayer12_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Each divider runs from posx with the same arguments 3 and xmax; only y varies. Each
        ' divider sits 4.0 above the heading that follows it, for example 41.4 above section 5 at
        ' 45.4 and 59.7 above section 6 at 63.7.
        Call DrawKeisen(e, posx, posy + 5.5!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 41.4!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 59.7!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 91.2!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 100.7!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 110.2!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 128.5!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 142.4!, 3, xmax)
        ' The boxes sit 3.5 left of their captions (38.5 before 42.0, 51.5 before 55.0, 64.5
        ' before 68.0, 78.0 before 81.5). PrintDataLayer12 draws check marks at exactly these x
        ' values, with bit 3 of StructureConst1 on the first box and bit 0 on the last.
        Call DrawCheckBox(e, posx + 38.5!, posy + 81.3!)
        Call DrawCheckBox(e, posx + 51.5!, posy + 81.3!)
        Call DrawCheckBox(e, posx + 64.5!, posy + 81.3!)
        Call DrawCheckBox(e, posx + 78.0!, posy + 81.3!)
        Call DrawStr(e, "【4.工事施工者】", posx, posy + 9.5!, 9, 1)
        Call DrawStr(e, "【ｲ.氏名】", posx + 7.0!, posy + 13.9!, 9, 1)
        Call DrawStr(e, "【ﾛ.営業所名】", posx + 7.0!, posy + 18.3!, 9, 1)
        ' The parentheses at 58.5 and 81.5 and the 第/号 pair at 86.5 and 119.0 frame where
        ' PrintDataLayer12 writes ConstRegist (from 60.0) and ConstNum (at 90.5).
        Call DrawStr(e, "建築業の許可", posx + 34.5!, posy + 18.3!, 9, 1)
        Call DrawStr(e, "(", posx + 58.5!, posy + 18.3!, 9, 1)
        Call DrawStr(e, ")", posx + 81.5!, posy + 18.3!, 9, 1)
        Call DrawStr(e, "第", posx + 86.5!, posy + 18.3!, 9, 1)
        Call DrawStr(e, "号", posx + 119.0!, posy + 18.3!, 9, 1)
        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0!, posy + 27.1!, 9, 1)
        Call DrawStr(e, "【ﾆ.所在地】", posx + 7.0!, posy + 31.5!, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7.0!, posy + 35.9!, 9, 1)
        Call DrawStr(e, "【5.敷地の位置】", posx, posy + 45.4!, 9, 1)
        Call DrawStr(e, "【ｲ.地名地番】", posx + 7.0!, posy + 49.8!, 9, 1)
        Call DrawStr(e, "【ﾛ.住居表示】", posx + 7.0!, posy + 54.2!, 9, 1)
        Call DrawStr(e, "【6.工作物の概要】", posx, posy + 63.7!, 9, 1)
        ' The labels at 38.5 and 68.0 bracket StructureNumber, which the data pass starts at 41.0
        ' with 26, ending at 67.0 just inside the closing parenthesis. The row below does the same
        ' for StructureKind.
        Call DrawStr(e, "(番号", posx + 38.5!, posy + 63.7!, 9, 1)
        Call DrawStr(e, ")", posx + 68.0!, posy + 63.7!, 9, 1)
        Call DrawStr(e, "【ｲ.種類】", posx + 7.0!, posy + 68.1!, 9, 1)
        Call DrawStr(e, "(区分", posx + 38.5!, posy + 68.1!, 9, 1)
        Call DrawStr(e, ")", posx + 68.0!, posy + 68.1!, 9, 1)
        Call DrawStr(e, "【ﾛ.高さ】", posx + 7.0!, posy + 72.5!, 9, 1)
        Call DrawStr(e, "【ﾊ.構造】", posx + 7.0!, posy + 76.9!, 9, 1)
        Call DrawStr(e, "【ﾆ.工事種別】", posx + 7.0!, posy + 81.3!, 9, 1)
        Call DrawStr(e, "新築", posx + 42.0!, posy + 81.3!, 9, 1)
        Call DrawStr(e, "増築", posx + 55.0!, posy + 81.3!, 9, 1)
        Call DrawStr(e, "改築", posx + 68.0!, posy + 81.3!, 9, 1)
        Call DrawStr(e, "その他", posx + 81.5!, posy + 81.3!, 9, 1)
        Call DrawStr(e, "(", posx + 95.0!, posy + 81.3!, 9, 1)
        Call DrawStr(e, ")", posx + 125.0!, posy + 81.3!, 9, 1)
        Call DrawStr(e, "【ﾎ.その他必要な事項】", posx + 7.0!, posy + 85.7!, 9, 1)
        Call DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 95.2!, 9, 1)
        ' Date rows put the era label at 48.5 and the unit labels at 61.5, 71.5 and 81.5. The data
        ' pass draws year, month and day at 61.0, 70.5 and 80.5 through DrawRightStr, just left of
        ' each unit.
        Call DrawStr(e, "平成", posx + 48.5!, posy + 95.2!, 9, 1)
        Call DrawStr(e, "年", posx + 61.5!, posy + 95.2!, 9, 1)
        Call DrawStr(e, "月", posx + 71.5!, posy + 95.2!, 9, 1)
        Call DrawStr(e, "日", posx + 81.5!, posy + 95.2!, 9, 1)
        Call DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 104.7!, 9, 1)
        Call DrawStr(e, "平成", posx + 48.5!, posy + 104.7!, 9, 1)
        Call DrawStr(e, "年", posx + 61.5!, posy + 104.7!, 9, 1)
        Call DrawStr(e, "月", posx + 71.5!, posy + 104.7!, 9, 1)
        Call DrawStr(e, "日", posx + 81.5!, posy + 104.7!, 9, 1)
        ' Section 9 has a heading row and two identical date rows at 118.6 and 123.0. Each row has
        ' a count slot, a date and a bracketed name between 72.5 and 140.5. The data pass fills
        ' them from SpecDate01 and SpecDate02.
        Call DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 114.2!, 9, 1)
        Call DrawStr(e, "(特定工程)", posx + 100.0!, posy + 114.2!, 9, 1)
        Call DrawStr(e, "(第", posx + 9.5!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "年", posx + 40.5!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "月", posx + 52.0!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "日", posx + 63.5!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "(", posx + 72.5!, posy + 118.6!, 9, 1)
        Call DrawStr(e, ")", posx + 140.5!, posy + 118.6!, 9, 1)
        Call DrawStr(e, "(第", posx + 9.5!, posy + 123.0!, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0!, posy + 123.0!, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5!, posy + 123.0!, 9, 1)
        Call DrawStr(e, "年", posx + 40.5!, posy + 123.0!, 9, 1)
        Call DrawStr(e, "月", posx + 52.0!, posy + 123.0!, 9, 1)
        Call DrawStr(e, "日", posx + 63.5!, posy + 123.0!, 9, 1)
        Call DrawStr(e, "(", posx + 72.5!, posy + 123.0!, 9, 1)
        Call DrawStr(e, ")", posx + 140.5!, posy + 123.0!, 9, 1)
        ' No divider follows section 10 here; the data pass writes Note one 4.4 step lower, at
        ' 136.9.
        Call DrawStr(e, "【10.備考】", posx, posy + 132.5!, 9, 1)
		
	End Sub
	
    ''' <summary>
    ''' Writes the Layer17 record's values onto its page; that page's labels are not drawn by this
    ''' method. Date parts go through DrawRightStr and are skipped when empty. Names go through
    ''' DrawStr unconditionally. BondNote is split by hand onto at most two lines.
    ''' </summary>
    Private Sub PrintDataLayer17(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        With Layer17
            Call DrawStr(e, .Director, posx + 62.0!, posy + 75.0!, PrintFontSize, PrintFontBold)
            ' An empty year, month or day is skipped, leaving its slot blank. The three slots sit
            ' 11.0 apart, at 113.5, 124.5 and 135.5.
            If .PassesYear <> "" Then
                Call DrawRightStr(e, .PassesYear, posx + 113.5!, posy + 85.0!, PrintFontSize, PrintFontBold)
            End If
            If .PassesMonth <> "" Then
                Call DrawRightStr(e, .PassesMonth, posx + 124.5!, posy + 85.0!, PrintFontSize, PrintFontBold)
            End If
            If .PassesDay <> "" Then
                Call DrawRightStr(e, .PassesDay, posx + 135.5!, posy + 85.0!, PrintFontSize, PrintFontBold)
            End If
            ' Applicant and Applicant2 share x 33.0 and stack 5.0 apart, so the second row is
            ' drawn even when empty.
            Call DrawStr(e, .Applicant, posx + 33.0!, posy + 100.8!, PrintFontSize, PrintFontBold)
            Call DrawStr(e, .Applicant2, posx + 33.0!, posy + 105.8!, PrintFontSize, PrintFontBold)
            ' DrawPositionStr gets 32 for BondNumber, a larger value than any used in
            ' PrintDataLayer12.
            Call DrawPositionStr(e, .BondNumber, posx + 56.0!, posy + 126.0!, 32, PrintFontSize, PrintFontBold)
            If .BondDateYear <> "" Then
                Call DrawRightStr(e, .BondDateYear, posx + 65.5!, posy + 131.0!, PrintFontSize, PrintFontBold)
            End If
            If .BondDateMonth <> "" Then
                Call DrawRightStr(e, .BondDateMonth, posx + 77.0!, posy + 131.0!, PrintFontSize, PrintFontBold)
            End If
            If .BondDateDay <> "" Then
                Call DrawRightStr(e, .BondDateDay, posx + 88.0!, posy + 131.0!, PrintFontSize, PrintFontBold)
            End If
            Call DrawStr(e, .BonderName, posx + 50.0!, posy + 136.0!, PrintFontSize, PrintFontBold)
            ' posx2 fixes the left edge of both BondNote lines at posx + 40.
            Dim posx2 As Single = posx + 40.0!
            Dim BondNote As String
            Dim BondNote2 As String
            BondNote = .BondNote
            ' Notes longer than 30 characters are split: characters 1 to 30 stay on the first line
            ' and everything from character 31 goes to the second, with no further wrapping. A
            ' 45-character note prints as 30 plus 15, and a 70-character note as 30 plus 40. Len
            ' of a null string is 0 in Visual Basic, so a missing note takes the Else branch.
            If Len(BondNote) > 30 Then
                BondNote2 = Mid(.BondNote, 31)
                ' Strings.Left is qualified because inside a Form the bare name Left resolves to
                ' the control's Left property, not the string function.
                BondNote = Strings.Left(.BondNote, 30)
            Else
                ' BondNote2 must be assigned on this path too, because the second line is drawn
                ' unconditionally.
                BondNote2 = ""
            End If
            Call DrawStr(e, BondNote, posx2, posy + 141.0!, PrintFontSize, PrintFontBold)
            ' The second line sits only 3.0 below the first, tighter than the 5.0 spacing of the
            ' applicant rows.
            Call DrawStr(e, BondNote2, posx2, posy + 144.0!, PrintFontSize, PrintFontBold)
        End With


    End Sub
    ''' <summary>
    ''' Writes entered values for one page chosen by p. When p is 1 it prints the Layer12 owner,
    ''' representative and four designer blocks. When p is 2 it prints Layer12_1 over the labels
    ''' from PrintLayer12_1. Any other p prints nothing. The locals declared up front are used only
    ''' by the p = 2 branch.
    ''' </summary>
    Private Sub PrintDataLayer12(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)

        Dim i As Integer
        Dim m As Integer
        Dim Keta() As Integer
        Dim posx2 As Single
        Dim posy2 As Single
        Dim ChkBuf As Integer
        Dim StrBuf As String
        ' ReDim Keta(3) gives four slots, indices 0 to 3, one for each bit of StructureConst1 read
        ' below.
        ReDim Keta(3)

        Select Case p

            Case 1
                With Layer12
                    ' In this branch every main value column starts at posx + 40, and rows step by
                    ' 4.4 (13.9, 18.3, 22.7, 27.1, 31.5). posx2 is reassigned to the same value
                    ' before each block, so moving the column means editing every such assignment.
                    posx2 = posx + 40.0!
                    Call DrawStr(e, .OwnerKana, posx2, posy + 13.9!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .OwnerName, posx2, posy + 18.3!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .OwnerMail, posx2, posy + 22.7!, PrintFontSize, PrintFontBold)
                    ' The two address parts are joined with no separator into one printed line, so
                    ' any spacing must already be in the data.
                    Call DrawStr(e, .OwnerAddress1 & .OwnerAddress2, posx2, posy + 27.1!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .OwnerTel, posx2, posy + 31.5!, PrintFontSize, PrintFontBold)
                    ' Qualification, registry and number share one row. DrawPositionStr gets 11
                    ' for the qualification at 44.0 and 21.5 for the registry at 83.5, and the
                    ' number follows at 120.5.
                    posy2 = posy + 45.4!
                    Call DrawPositionStr(e, .RepreQuolification, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .RepreRegist1, posx + 83.5!, posy2, 21.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .RepreNum1, posx + 120.5!, posy2, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .RepreName, posx + 40.0!, posy + 49.8!, PrintFontSize, PrintFontBold)
                    ' The office row repeats this pattern, but uses 15 for the second registry and
                    ' places the number at 121.0. Every designer block below keeps these same x
                    ' values and arguments.
                    posy2 = posy + 54.2!
                    Call DrawPositionStr(e, .RepreOffice, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .RepreRegist2, posx + 83.5!, posy2, 15, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .RepreNum2, posx + 121.0!, posy2, PrintFontSize, PrintFontBold)
                    posx2 = posx + 40.0!
                    Call DrawStr(e, .RepreOfficeName, posx2, posy + 58.6!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .RepreMail, posx2, posy + 63.0!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .RepreAddress1 & .RepreAddress2, posx2, posy + 67.4!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .RepreTel, posx2, posy + 71.8!, PrintFontSize, PrintFontBold)
                    ' Designer1 starts at 90.1 and runs eight rows at a 4.4 pitch down to
                    ' Designer1Books at 120.9. Designer2 starts at 134.8, and Designer3 and
                    ' Designer4 follow 40.3 apart, at 175.1 and 215.4. Moving a block means
                    ' shifting every y in it.
                    posy2 = posy + 90.1!
                    Call DrawPositionStr(e, .Designer1Quolification, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer1Regist1, posx + 83.5!, posy2, 21.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer1Num1, posx + 120.5!, posy2, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer1Name, posx + 40.0!, posy + 94.5!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 98.9!
                    Call DrawPositionStr(e, .Designer1Office, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer1Regist2, posx + 83.5!, posy2, 15, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer1Num2, posx + 121.0!, posy2, PrintFontSize, PrintFontBold)
                    posx2 = posx + 40.0!
                    Call DrawStr(e, .Designer1OfficeName, posx2, posy + 103.3!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer1Mail, posx2, posy + 107.7!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer1Address1 & .Designer1Address2, posx2, posy + 112.1!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer1Tel, posx2, posy + 116.5!, PrintFontSize, PrintFontBold)
                    ' Books is indented to posx + 50 rather than the shared 40 column.
                    Call DrawStr(e, .Designer1Books, posx + 50.0!, posy + 120.9!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 134.8!
                    Call DrawPositionStr(e, .Designer2Quolification, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer2Regist1, posx + 83.5!, posy2, 21.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Num1, posx + 120.5!, posy2, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Name, posx + 40.0!, posy + 139.2!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 143.6!
                    Call DrawPositionStr(e, .Designer2Office, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer2Regist2, posx + 83.5!, posy2, 15, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Num2, posx + 121.0!, posy2, PrintFontSize, PrintFontBold)
                    posx2 = posx + 40.0!
                    Call DrawStr(e, .Designer2OfficeName, posx2, posy + 148.0!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Mail, posx2, posy + 152.4!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Address1 & .Designer2Address2, posx2, posy + 156.8!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Tel, posx2, posy + 161.2!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer2Books, posx + 50.0!, posy + 165.6!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 175.1!
                    Call DrawPositionStr(e, .Designer3Quolification, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer3Regist1, posx + 83.5!, posy2, 21.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Num1, posx + 120.5!, posy2, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Name, posx + 40.0!, posy + 179.5!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 183.9!
                    Call DrawPositionStr(e, .Designer3Office, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer3Regist2, posx + 83.5!, posy2, 15, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Num2, posx + 121.0!, posy2, PrintFontSize, PrintFontBold)
                    posx2 = posx + 40.0!
                    Call DrawStr(e, .Designer3OfficeName, posx2, posy + 188.3!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Mail, posx2, posy + 192.7!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Address1 & .Designer3Address2, posx2, posy + 197.1!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Tel, posx2, posy + 201.5!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer3Books, posx + 50.0!, posy + 205.9!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 215.4!
                    Call DrawPositionStr(e, .Designer4Quolification, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer4Regist1, posx + 83.5!, posy2, 21.5, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Num1, posx + 120.5!, posy2, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Name, posx + 40.0!, posy + 219.8!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 224.2!
                    Call DrawPositionStr(e, .Designer4Office, posx + 44.0!, posy2, 11, PrintFontSize, PrintFontBold)
                    Call DrawPositionStr(e, .Designer4Regist2, posx + 83.5!, posy2, 15, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Num2, posx + 121.0!, posy2, PrintFontSize, PrintFontBold)
                    posx2 = posx + 40.0!
                    Call DrawStr(e, .Designer4OfficeName, posx2, posy + 228.6!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Mail, posx2, posy + 233.0!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Address1 & .Designer4Address2, posx2, posy + 237.4!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Tel, posx2, posy + 241.8!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .Designer4Books, posx + 50.0!, posy + 246.2!, PrintFontSize, PrintFontBold)
                End With


            Case 2
                With Layer12_1
                    ' When ConstName is exactly "未定", only that text prints, on the section
                    ' heading row at 9.5. The registry, number, office, mail, address and
                    ' telephone fields are then skipped, even if they hold values. Any other name
                    ' goes on the 13.9 row with its details below.
                    If .ConstName = "未定" Then
                        Call DrawStr(e, .ConstName, posx + 40.0!, posy + 9.5!, PrintFontSize, PrintFontBold)
                    Else
                        Call DrawStr(e, .ConstName, posx + 40.0!, posy + 13.9!, PrintFontSize, PrintFontBold)
                        posy2 = posy + 18.3!
                        ' ConstRegist starts at 60.0 with 21.5, ending at 81.5, where
                        ' PrintLayer12_1 draws the closing parenthesis.
                        Call DrawPositionStr(e, .ConstRegist, posx + 60.0!, posy2, 21.5, PrintFontSize, PrintFontBold)
                        Call DrawStr(e, .ConstNum, posx + 90.5!, posy2, PrintFontSize, PrintFontBold)
                        posx2 = posx + 40.0!
                        Call DrawStr(e, .ConstOfficeName, posx2, posy + 22.7!, PrintFontSize, PrintFontBold)
                        Call DrawStr(e, .ConstMail, posx2, posy + 27.1!, PrintFontSize, PrintFontBold)
                        Call DrawStr(e, .ConstAddress1 & .ConstAddress2, posx2, posy + 31.5!, PrintFontSize, PrintFontBold)
                        Call DrawStr(e, .ConstTel, posx2, posy + 35.9!, PrintFontSize, PrintFontBold)
                    End If
                    posx2 = posx + 40.0!
                    ' Both site address rows join two parts without a separator, on the 49.8 and
                    ' 54.2 rows of section 5.
                    Call DrawStr(e, .SiteAddress11 & .SiteAddress12, posx2, posy + 49.8!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .SiteAddress21 & .SiteAddress22, posx2, posy + 54.2!, PrintFontSize, PrintFontBold)
                    ' StructureNumber is skipped when empty, but StructureKind is always passed to
                    ' DrawPositionStr, so an empty kind still reaches that helper.
                    If .StructureNumber <> "" Then
                        Call DrawPositionStr(e, .StructureNumber, posx + 41.0!, posy + 63.7!, 26, PrintFontSize, PrintFontBold)
                    End If
                    StrBuf = .StructureKind
                    Call DrawPositionStr(e, StrBuf, posx + 41.0!, posy + 68.1!, 26, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .StructureKindName, posx + 74.0!, posy + 68.1!, PrintFontSize, PrintFontBold)
                    ' A height of 0 prints nothing. Otherwise n3 formats it with three decimals
                    ' and the current culture's group separators, plus a unit suffix. So 12.5
                    ' becomes "12.500 ｍ", and 1234.5 becomes "1,234.500 ｍ" under comma grouping.
                    If .StructureHeight <> 0 Then
                        StrBuf = String.Format("{0:n3}", .StructureHeight) & " ｍ"
                        Call DrawRightStr(e, StrBuf, posx + 55.0!, posy + 72.5!, PrintFontSize, PrintFontBold)
                    End If
                    Call DrawStr(e, .StructureStructure, posx + 38.5!, posy + 76.9!, PrintFontSize, PrintFontBold)
                    ' StructureConst1 is read as a bit set: Keta(i) takes bit i, so Keta(0) is the
                    ' lowest bit. For 10 (binary 1010), Keta(3) and Keta(1) are 1 and the other
                    ' two are 0. Bits above 3 are ignored.
                    ChkBuf = .StructureConst1
                    For i = 0 To 3
                        m = ChkBuf >> i
                        Keta(i) = m And 1
                    Next
                    posy2 = posy + 81.3!
                    ' Bit 3 marks the first box at 38.5 and bit 0 the last at 78.0, so a value of
                    ' 10 checks the boxes at 38.5 and 64.5. Several bits may be set at once, so
                    ' more than one box can be checked. These x values must match the DrawCheckBox
                    ' calls in PrintLayer12_1.
                    If Keta(3) = 1 Then Call DrawCheckMark(e, posx + 38.5!, posy2)
                    If Keta(2) = 1 Then Call DrawCheckMark(e, posx + 51.5!, posy2)
                    If Keta(1) = 1 Then Call DrawCheckMark(e, posx + 64.5!, posy2)
                    If Keta(0) = 1 Then Call DrawCheckMark(e, posx + 78.0!, posy2)

                    ' StructureConst2 goes at 97.0, inside the parentheses drawn at 95.0 and
                    ' 125.0.
                    Call DrawStr(e, .StructureConst2, posx + 97.0!, posy + 81.3!, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, .StructureOther, posx + 55.0!, posy + 85.7!, PrintFontSize, PrintFontBold)
                    posy2 = posy + 95.2!
                    ' Each date part is skipped when empty and drawn at 61.0, 70.5 or 80.5, just
                    ' left of the unit labels. The completion row uses the same x values on the
                    ' 104.7 row.
                    If .StartDateYear <> "" Then

                        Call DrawRightStr(e, .StartDateYear, posx + 61.0!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .StartDateMonth <> "" Then

                        Call DrawRightStr(e, .StartDateMonth, posx + 70.5!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .StartDateDay <> "" Then
                        Call DrawRightStr(e, .StartDateDay, posx + 80.5!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    posy2 = posy + 104.7!
                    If .CompletDateYear <> "" Then
                        Call DrawRightStr(e, .CompletDateYear, posx + 61.0!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .CompletDateMonth <> "" Then
                        Call DrawRightStr(e, .CompletDateMonth, posx + 70.5!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .CompletDateDay <> "" Then
                        Call DrawRightStr(e, .CompletDateDay, posx + 80.5!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    posy2 = posy + 118.6!
                    ' Each special date row skips empty parts. The count goes at 18.0, where the
                    ' label after it begins. Year, month and day go at 39.5, 51.0 and 62.5, each
                    ' 1.0 left of its unit label.
                    If .SpecDate01Num <> "" Then
                        Call DrawRightStr(e, .SpecDate01Num, posx + 18.0!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .SpecDate01Year <> "" Then
                        Call DrawRightStr(e, .SpecDate01Year, posx + 39.5!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .SpecDate01Month <> "" Then
                        Call DrawRightStr(e, .SpecDate01Month, posx + 51.0!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .SpecDate01Day <> "" Then
                        Call DrawRightStr(e, .SpecDate01Day, posx + 62.5!, posy2, PrintFontSize, PrintFontBold)

                    End If
                    ' The name is always drawn, at 77.0, inside the parentheses at 72.5 and 140.5.
                    Call DrawStr(e, .SpecDate01Name, posx + 77.0!, posy2, PrintFontSize, PrintFontBold)
                    posy2 = posy + 123.0!
                    If .SpecDate02Num <> "" Then
                        Call DrawRightStr(e, .SpecDate02Num, posx + 18.0!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .SpecDate02Year <> "" Then
                        Call DrawRightStr(e, .SpecDate02Year, posx + 39.5!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .SpecDate02Month <> "" Then
                        Call DrawRightStr(e, .SpecDate02Month, posx + 51.0!, posy2, PrintFontSize, PrintFontBold)
                    End If
                    If .SpecDate02Day <> "" Then
                        Call DrawRightStr(e, .SpecDate02Day, posx + 62.5!, posy2, PrintFontSize, PrintFontBold)

                    End If
                    Call DrawStr(e, .SpecDate02Name, posx + 77.0!, posy2, PrintFontSize, PrintFontBold)
                    ' Note is drawn at posx + 20, one 4.4 step below the section 10 heading.
                    Call DrawStr(e, .Note, posx + 20.0!, posy + 136.9!, PrintFontSize, PrintFontBold)
                End With
        End Select

    End Sub


End Class
