' Copies one housing record's owner, representative and designer details into Layer65, and its
' construction, installation, elevator, schedule and note details into Layer65_1. PushTable65
' filters DataView65 and DataView65_1 separately by SelectIndex and reads the first matching row
' of each through small reader functions. Those readers turn database nulls into "" or 0. If a
' view has no match, the matching clear routine resets that layer to the same empty values, so
' missing data and null data look the same to later code. SetMenuItem keeps at most one of the
' seven menu items checked.
Partial Public Class PrintForm02
    Inherits System.Windows.Forms.Form

    Private Sub PushTable65()

        '//OwnfHたと/}lWơ
        Dim f As String = "HousingID = " & SelectIndex
        ' The filter is compared as a number against HousingID, so with SelectIndex = 12 the view
        ' keeps only rows where HousingID = 12. The filter stays on DataView65 after this method
        ' returns, so any later reads of this view see only this housing's rows.
        DataView65.RowFilter = f
        ' Count reflects the filtered rows only, and it is the guard that makes the index-0 reads
        ' below valid.
        Dim rnkensu As Integer = DataView65.Count
        ' Only the first matching row is used. With two or more rows for the same HousingID, every
        ' row after index 0 is ignored.
        If rnkensu > 0 Then

            ' Each field is read by column name. A column missing from the view raises an
            ' exception here, not an empty value.
            Layer65.OwnerKana = ReadDataView65(0, "OwnerKana")
            Layer65.OwnerName = ReadDataView65(0, "OwnerName")
            Layer65.OwnerMail = ReadDataView65(0, "OwnerMail")
            Layer65.OwnerAddress1 = ReadDataView65(0, "OwnerAddress1")
            Layer65.OwnerAddress2 = ReadDataView65(0, "OwnerAddress2")
            Layer65.OwnerTel = ReadDataView65(0, "OwnerTel")

            ' ċ
            Layer65.RepreQuolification = ReadDataView65(0, "RepreQuolification")
            ' The representative block reads twelve columns, in the same order as Layer65Clear
            ' resets them, so both routines cover the same set of fields.
            Layer65.RepreRegist1 = ReadDataView65(0, "RepreRegist1")
            Layer65.RepreNum1 = ReadDataView65(0, "RepreNum1")
            Layer65.RepreName = ReadDataView65(0, "RepreName")
            Layer65.RepreOffice = ReadDataView65(0, "RepreOffice")
            Layer65.RepreRegist2 = ReadDataView65(0, "RepreRegist2")
            Layer65.RepreNum2 = ReadDataView65(0, "RepreNum2")
            Layer65.RepreOfficeName = ReadDataView65(0, "RepreOfficeName")
            Layer65.RepreMail = ReadDataView65(0, "RepreMail")
            Layer65.RepreAddress1 = ReadDataView65(0, "RepreAddress1")
            Layer65.RepreAddress2 = ReadDataView65(0, "RepreAddress2")
            Layer65.RepreTel = ReadDataView65(0, "RepreTel")

            ' v1
            Layer65.Designer1Quolification = ReadDataView65(0, "Designer1Quolification")
            ' Each of the four designer blocks reads the same thirteen column suffixes with only
            ' the digit changed. Adding a column to one block means adding it to the other three
            ' and to Layer65Clear.
            Layer65.Designer1Regist1 = ReadDataView65(0, "Designer1Regist1")
            Layer65.Designer1Num1 = ReadDataView65(0, "Designer1Num1")
            Layer65.Designer1Name = ReadDataView65(0, "Designer1Name")
            Layer65.Designer1Office = ReadDataView65(0, "Designer1Office")
            Layer65.Designer1Regist2 = ReadDataView65(0, "Designer1Regist2")
            Layer65.Designer1Num2 = ReadDataView65(0, "Designer1Num2")
            Layer65.Designer1OfficeName = ReadDataView65(0, "Designer1OfficeName")
            Layer65.Designer1Mail = ReadDataView65(0, "Designer1Mail")
            Layer65.Designer1Address1 = ReadDataView65(0, "Designer1Address1")
            Layer65.Designer1Address2 = ReadDataView65(0, "Designer1Address2")
            Layer65.Designer1Tel = ReadDataView65(0, "Designer1Tel")
            Layer65.Designer1Books = ReadDataView65(0, "Designer1Books")

            ' v2
            Layer65.Designer2Quolification = ReadDataView65(0, "Designer2Quolification")
            Layer65.Designer2Regist1 = ReadDataView65(0, "Designer2Regist1")
            Layer65.Designer2Num1 = ReadDataView65(0, "Designer2Num1")
            Layer65.Designer2Name = ReadDataView65(0, "Designer2Name")
            Layer65.Designer2Office = ReadDataView65(0, "Designer2Office")
            Layer65.Designer2Regist2 = ReadDataView65(0, "Designer2Regist2")
            Layer65.Designer2Num2 = ReadDataView65(0, "Designer2Num2")
            Layer65.Designer2OfficeName = ReadDataView65(0, "Designer2OfficeName")
            Layer65.Designer2Mail = ReadDataView65(0, "Designer2Mail")
            Layer65.Designer2Address1 = ReadDataView65(0, "Designer2Address1")
            Layer65.Designer2Address2 = ReadDataView65(0, "Designer2Address2")
            Layer65.Designer2Tel = ReadDataView65(0, "Designer2Tel")
            Layer65.Designer2Books = ReadDataView65(0, "Designer2Books")

            ' v3
            Layer65.Designer3Quolification = ReadDataView65(0, "Designer3Quolification")
            Layer65.Designer3Regist1 = ReadDataView65(0, "Designer3Regist1")
            Layer65.Designer3Num1 = ReadDataView65(0, "Designer3Num1")
            Layer65.Designer3Name = ReadDataView65(0, "Designer3Name")
            Layer65.Designer3Office = ReadDataView65(0, "Designer3Office")
            Layer65.Designer3Regist2 = ReadDataView65(0, "Designer3Regist2")
            Layer65.Designer3Num2 = ReadDataView65(0, "Designer3Num2")
            Layer65.Designer3OfficeName = ReadDataView65(0, "Designer3OfficeName")
            Layer65.Designer3Mail = ReadDataView65(0, "Designer3Mail")
            Layer65.Designer3Address1 = ReadDataView65(0, "Designer3Address1")
            Layer65.Designer3Address2 = ReadDataView65(0, "Designer3Address2")
            Layer65.Designer3Tel = ReadDataView65(0, "Designer3Tel")
            Layer65.Designer3Books = ReadDataView65(0, "Designer3Books")

            ' v4
            Layer65.Designer4Quolification = ReadDataView65(0, "Designer4Quolification")
            Layer65.Designer4Regist1 = ReadDataView65(0, "Designer4Regist1")
            Layer65.Designer4Num1 = ReadDataView65(0, "Designer4Num1")
            Layer65.Designer4Name = ReadDataView65(0, "Designer4Name")
            Layer65.Designer4Office = ReadDataView65(0, "Designer4Office")
            Layer65.Designer4Regist2 = ReadDataView65(0, "Designer4Regist2")
            Layer65.Designer4Num2 = ReadDataView65(0, "Designer4Num2")
            Layer65.Designer4OfficeName = ReadDataView65(0, "Designer4OfficeName")
            Layer65.Designer4Mail = ReadDataView65(0, "Designer4Mail")
            Layer65.Designer4Address1 = ReadDataView65(0, "Designer4Address1")
            Layer65.Designer4Address2 = ReadDataView65(0, "Designer4Address2")
            Layer65.Designer4Tel = ReadDataView65(0, "Designer4Tel")
            Layer65.Designer4Books = ReadDataView65(0, "Designer4Books")

        Else
            'f[^obt@NA
            Call Layer65Clear()
        End If

        '//OwnfHĈ悤ɐݒ肷
        f = "HousingID = " & SelectIndex
        ' DataView65_1 keeps its own RowFilter, so it must be filtered here too. Without this line
        ' it would still show the rows for the previously selected housing.
        DataView65_1.RowFilter = f
        ' rnkensu is reused for the second view's count. The two checks are independent, so
        ' Layer65 can be filled while Layer65_1 is cleared, or the other way round.
        rnkensu = DataView65_1.Count
        If rnkensu > 0 Then
            ' H
            Layer65_1.ConstName = ReadDataView65_1(0, "ConstName")
            ' Text fields go through ReadDataView65_1, so a null column becomes "" and never a
            ' DBNull object.
            Layer65_1.ConstRegist = ReadDataView65_1(0, "ConstRegist")
            Layer65_1.ConstNum = ReadDataView65_1(0, "ConstNum")
            Layer65_1.ConstOfficeName = ReadDataView65_1(0, "ConstOfficeName")
            Layer65_1.ConstMail = ReadDataView65_1(0, "ConstMail")
            Layer65_1.ConstAddress1 = ReadDataView65_1(0, "ConstAddress1")
            Layer65_1.ConstAddress2 = ReadDataView65_1(0, "ConstAddress2")
            Layer65_1.ConstTel = ReadDataView65_1(0, "ConstTel")
            ' {ݒuꏊ
            Layer65_1.InstallationAddress1 = ReadDataView65_1(0, "InstallationAddress1")
            Layer65_1.InstallationAddress2 = ReadDataView65_1(0, "InstallationAddress2")
            Layer65_1.InstallationKana = ReadDataView65_1(0, "InstallationKana")
            Layer65_1.InstallationName = ReadDataView65_1(0, "InstallationName")
            Layer65_1.InstallationUse = ReadDataView65_1(0, "InstallationUse")
            ' }
            Layer65_1.ElevatorNumber = ReadDataView65_1int(0, "ElevatorNumber")
            Layer65_1.ElevatorKind = ReadDataView65_1(0, "ElevatorKind")
            Layer65_1.ElevatorUse = ReadDataView65_1(0, "ElevatorUse")
            ' ElevatorLoad is the only field read as Long. A value above the Integer range, such
            ' as 3000000000, converts here but would overflow CInt.
            Layer65_1.ElevatorLoad = ReadDataView65_1lng(0, "ElevatorLoad")
            Layer65_1.ElevatorCapacity = ReadDataView65_1int(0, "ElevatorCapacity")
            Layer65_1.ElevatorSpeed = ReadDataView65_1int(0, "ElevatorSpeed")
            Layer65_1.ElevatorOther = ReadDataView65_1(0, "ElevatorOther")
            ' {ݒu\tH\Ƌ
            Layer65_1.StartDateYear = ReadDataView65_1(0, "StartDateYear")
            ' The year, month and day parts stay separate strings, so no date parsing or
            ' validation happens here. A null part simply becomes "".
            Layer65_1.StartDateMonth = ReadDataView65_1(0, "StartDateMonth")
            Layer65_1.StartDateDay = ReadDataView65_1(0, "StartDateDay")
            Layer65_1.CompletDateYear = ReadDataView65_1(0, "CompletDateYear")
            Layer65_1.CompletDateMonth = ReadDataView65_1(0, "CompletDateMonth")
            Layer65_1.CompletDateDay = ReadDataView65_1(0, "CompletDateDay")
            ' tH\ؓ
            Layer65_1.SpecDate01Num = ReadDataView65_1(0, "SpecDate01Num")
            ' The two SpecDate groups read the same five suffixes. A null in any of them comes
            ' back as "" just like the other text fields.
            Layer65_1.SpecDate01Year = ReadDataView65_1(0, "SpecDate01Year")
            Layer65_1.SpecDate01Month = ReadDataView65_1(0, "SpecDate01Month")
            Layer65_1.SpecDate01Day = ReadDataView65_1(0, "SpecDate01Day")
            Layer65_1.SpecDate01Name = ReadDataView65_1(0, "SpecDate01Name")
            ' tH\ؓ2
            Layer65_1.SpecDate02Num = ReadDataView65_1(0, "SpecDate02Num")
            Layer65_1.SpecDate02Year = ReadDataView65_1(0, "SpecDate02Year")
            Layer65_1.SpecDate02Month = ReadDataView65_1(0, "SpecDate02Month")
            Layer65_1.SpecDate02Day = ReadDataView65_1(0, "SpecDate02Day")
            Layer65_1.SpecDate02Name = ReadDataView65_1(0, "SpecDate02Name")
            ' {ݒuptH
            Layer65_1.Note = ReadDataView65_1(0, "Note")

        Else
            '65-1[^oC
            Call Layer65_1Clear()
        End If

    End Sub

    ' [^oɓ
    Private Function ReadDataView65(ByVal rn As Integer, ByVal itm As String) As String

        ' rn indexes the filtered view and must be below DataView65.Count, or the row lookup
        ' throws. The DBNull test has to come first because CStr on a DBNull value throws an
        ' InvalidCastException.
        If IsDBNull(DataView65.Item(rn).Item(itm)) Then
            ReadDataView65 = ""
        Else
            ' CStr formats non-text columns as text, so a numeric column holding 5 is returned as
            ' "5".
            ReadDataView65 = CStr(DataView65.Item(rn).Item(itm))
        End If

    End Function

    Private Function ReadDataView65_1(ByVal rn As Integer, ByVal itm As String) As String

        ' This is the same null-to-"" rule as ReadDataView65, applied to the second view. The
        ' caller must make sure row rn exists in DataView65_1's current filter.
        If IsDBNull(DataView65_1.Item(rn).Item(itm)) Then
            ReadDataView65_1 = ""
        Else
            ReadDataView65_1 = CStr(DataView65_1.Item(rn).Item(itm))
        End If

    End Function

    Private Function ReadDataView65_1int(ByVal rn As Integer, ByVal itm As String) As Integer

        ' A null column gives 0, so callers cannot tell a stored 0 from a missing value.
        If IsDBNull(DataView65_1.Item(rn).Item(itm)) Then
            ReadDataView65_1int = 0
        Else
            ' CInt rounds fractional values to the nearest even integer, so 2.5 becomes 2 and 3.5
            ' becomes 4. It throws for non-numeric text or values outside the Integer range.
            ReadDataView65_1int = CInt(DataView65_1.Item(rn).Item(itm))
        End If

    End Function

    Private Function ReadDataView65_1lng(ByVal rn As Integer, ByVal itm As String) As Long

        ' This follows the same null-to-0 rule as ReadDataView65_1int. CLng widens the range for
        ' the load column, and fractions are still rounded to the nearest even whole number.
        If IsDBNull(DataView65_1.Item(rn).Item(itm)) Then
            ReadDataView65_1lng = 0
        Else
            ReadDataView65_1lng = CLng(DataView65_1.Item(rn).Item(itm))
        End If

    End Function

    ' 64Nobt@
    Private Sub Layer64Clear()

        ' All six Layer64 fields are reset to "". Nothing in PushTable65 fills Layer64, so this
        ' reset is separate from the Layer65 and Layer65_1 paths.
        Layer64.Director = ""
        Layer64.PassesYear = ""
        Layer64.PassesMonth = ""
        Layer64.PassesDay = ""
        Layer64.Applicant = ""
        Layer64.Applicant2 = ""

    End Sub

    ' H[^oNA
    Private Sub Layer65Clear()

        ' Every Layer65 field that PushTable65 copies is reset to "" here. The layer then looks
        ' exactly as if the matching row had held nulls in every column, so no values from a
        ' previously shown housing remain.
        Layer65.OwnerKana = ""
        Layer65.OwnerName = ""
        Layer65.OwnerMail = ""
        Layer65.OwnerAddress1 = ""
        Layer65.OwnerAddress2 = ""
        Layer65.OwnerTel = ""

        ' ċ
        Layer65.RepreQuolification = ""
        ' The representative fields are cleared in the same order and with the same names as they
        ' are read in PushTable65.
        Layer65.RepreRegist1 = ""
        Layer65.RepreNum1 = ""
        Layer65.RepreName = ""
        Layer65.RepreOffice = ""
        Layer65.RepreRegist2 = ""
        Layer65.RepreNum2 = ""
        Layer65.RepreOfficeName = ""
        Layer65.RepreMail = ""
        Layer65.RepreAddress1 = ""
        Layer65.RepreAddress2 = ""
        Layer65.RepreTel = ""

        ' v1
        Layer65.Designer1Quolification = ""
        ' Each designer block resets the same thirteen fields that PushTable65 fills for that
        ' designer.
        Layer65.Designer1Regist1 = ""
        Layer65.Designer1Num1 = ""
        Layer65.Designer1Name = ""
        Layer65.Designer1Office = ""
        Layer65.Designer1Regist2 = ""
        Layer65.Designer1Num2 = ""
        Layer65.Designer1OfficeName = ""
        Layer65.Designer1Mail = ""
        Layer65.Designer1Address1 = ""
        Layer65.Designer1Address2 = ""
        Layer65.Designer1Tel = ""
        Layer65.Designer1Books = ""

        ' v2
        Layer65.Designer2Quolification = ""
        Layer65.Designer2Regist1 = ""
        Layer65.Designer2Num1 = ""
        Layer65.Designer2Name = ""
        Layer65.Designer2Office = ""
        Layer65.Designer2Regist2 = ""
        Layer65.Designer2Num2 = ""
        Layer65.Designer2OfficeName = ""
        Layer65.Designer2Mail = ""
        Layer65.Designer2Address1 = ""
        Layer65.Designer2Address2 = ""
        Layer65.Designer2Tel = ""
        Layer65.Designer2Books = ""

        ' v3
        Layer65.Designer3Quolification = ""
        Layer65.Designer3Regist1 = ""
        Layer65.Designer3Num1 = ""
        Layer65.Designer3Name = ""
        Layer65.Designer3Office = ""
        Layer65.Designer3Regist2 = ""
        Layer65.Designer3Num2 = ""
        Layer65.Designer3OfficeName = ""
        Layer65.Designer3Mail = ""
        Layer65.Designer3Address1 = ""
        Layer65.Designer3Address2 = ""
        Layer65.Designer3Tel = ""
        Layer65.Designer3Books = ""

        ' v4
        Layer65.Designer4Quolification = ""
        Layer65.Designer4Regist1 = ""
        Layer65.Designer4Num1 = ""
        Layer65.Designer4Name = ""
        Layer65.Designer4Office = ""
        Layer65.Designer4Regist2 = ""
        Layer65.Designer4Num2 = ""
        Layer65.Designer4OfficeName = ""
        Layer65.Designer4Mail = ""
        Layer65.Designer4Address1 = ""
        Layer65.Designer4Address2 = ""
        Layer65.Designer4Tel = ""
        Layer65.Designer4Books = ""

    End Sub

    ' 65-1[^oNA
    Private Sub Layer65_1Clear()
        ' H
        Layer65_1.ConstName = ""
        ' String fields are set to "" and the four elevator numeric fields are set to 0. These are
        ' the same values the reader functions return for DBNull, so both the no-match path and
        ' the all-null path leave identical values.
        Layer65_1.ConstRegist = ""
        Layer65_1.ConstNum = ""
        Layer65_1.ConstOfficeName = ""
        Layer65_1.ConstMail = ""
        Layer65_1.ConstAddress1 = ""
        Layer65_1.ConstAddress2 = ""
        Layer65_1.ConstTel = ""
        ' {ݒuꏊ
        Layer65_1.InstallationAddress1 = ""
        Layer65_1.InstallationAddress2 = ""
        Layer65_1.InstallationKana = ""
        Layer65_1.InstallationName = ""
        Layer65_1.InstallationUse = ""
        ' }
        Layer65_1.ElevatorNumber = 0
        Layer65_1.ElevatorKind = ""
        Layer65_1.ElevatorUse = ""
        Layer65_1.ElevatorLoad = 0
        Layer65_1.ElevatorCapacity = 0
        Layer65_1.ElevatorSpeed = 0
        Layer65_1.ElevatorOther = ""
        ' {ݒuH\Ƌ
        Layer65_1.StartDateYear = ""
        Layer65_1.StartDateMonth = ""
        Layer65_1.StartDateDay = ""
        Layer65_1.CompletDateYear = ""
        Layer65_1.CompletDateMonth = ""
        Layer65_1.CompletDateDay = ""
        ' tH\ؓ
        Layer65_1.SpecDate01Num = ""
        Layer65_1.SpecDate01Year = ""
        Layer65_1.SpecDate01Month = ""
        Layer65_1.SpecDate01Day = ""
        Layer65_1.SpecDate01Name = ""
        ' tH\ؓ2
        Layer65_1.SpecDate02Num = ""
        Layer65_1.SpecDate02Year = ""
        Layer65_1.SpecDate02Month = ""
        Layer65_1.SpecDate02Day = ""
        Layer65_1.SpecDate02Name = ""
        ' {ݒuptH
        Layer65_1.Note = ""

    End Sub

    Private Sub SetMenuItem(ByVal n As Integer)
        ' All seven items are unchecked before one is checked, so at most one item is ever checked
        ' after this call.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        ' Only values 1 through 7 select an item. For example, n = 3 checks only MenuItem3, while
        ' n = 0 or n = 8 leaves all seven unchecked.
        Select Case n
            ' t@
            Case 1
                MenuItem1.Checked = True
            Case 2
                MenuItem2.Checked = True
            Case 3
                MenuItem3.Checked = True
            Case 4
                MenuItem4.Checked = True
            Case 5
                MenuItem5.Checked = True
            Case 6
                MenuItem6.Checked = True
            Case 7
                MenuItem7.Checked = True
        End Select
    End Sub

End Class
