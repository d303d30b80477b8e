' Fills the print layers for one housing record. PushTable14 filters two data views by HousingID =
' SelectIndex and copies the first matching row of each into Layer14 and Layer14_1. The
' ReadDataView14 helpers turn database nulls into "" or 0 as they read. When a view has no
' matching row, that layer is wiped by its Clear routine instead. The class-level arrays ConstArea
' and Constnum get their two parts and a total as Layer14_1 is filled. SetMenuItem keeps exactly
' one of seven menu items checked.
Imports System.Data.OleDb

Partial Public Class PrintForm13

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the record for the current SelectIndex into both layers. DataView14 and DataView14_1
    ''' are handled one after the other, and each independently, so one layer can be filled while
    ''' the other is cleared. Callers must set SelectIndex before calling this.
    ''' </summary>
    Private Sub PushTable14()

        Dim str As String

        ' The filter is built by concatenation, so SelectIndex 12 gives "HousingID = 12". The
        ' value is placed unquoted, which suits a numeric HousingID column.
        str = "HousingID = " & SelectIndex

        ' Setting RowFilter narrows the view in place, and the filter stays on DataView14 after
        ' this method returns. Any later reader of the view sees only this housing's rows.
        DataView14.RowFilter = str

        Dim Cnt As Integer

        ' Count is the number of rows that passed the filter. Only row 0 is read below, so a
        ' second row with the same HousingID is ignored.
        Cnt = DataView14.Count


        ' The Count > 0 test is the precondition for ReadDataView14(0, ...). Indexing row 0 of an
        ' empty view would throw.
        If Cnt > 0 Then
            ' Each string must exactly match a column name in the view's table, spelling included,
            ' or the row lookup throws. Null columns arrive here as "".
            Layer14.OwnerKana = ReadDataView14(0, "OwnerKana")
            Layer14.OwnerName = ReadDataView14(0, "OwnerName")
            Layer14.OwnerMail = ReadDataView14(0, "OwnerMail")
            Layer14.OwnerAddress1 = ReadDataView14(0, "OwnerAddress1")
            Layer14.OwnerAddress2 = ReadDataView14(0, "OwnerAddress2")
            Layer14.OwnerTel = ReadDataView14(0, "OwnerTel")
            Layer14.RepreQuolification = ReadDataView14(0, "RepreQuolification")
            Layer14.RepreRegist1 = ReadDataView14(0, "RepreRegist1")
            Layer14.RepreNum1 = ReadDataView14(0, "RepreNum1")
            Layer14.RepreName = ReadDataView14(0, "RepreName")
            Layer14.RepreOffice = ReadDataView14(0, "RepreOffice")
            Layer14.RepreRegist2 = ReadDataView14(0, "RepreRegist2")
            Layer14.RepreNum2 = ReadDataView14(0, "RepreNum2")
            Layer14.RepreOfficeName = ReadDataView14(0, "RepreOfficeName")
            Layer14.RepreMail = ReadDataView14(0, "RepreMail")
            Layer14.RepreAddress1 = ReadDataView14(0, "RepreAddress1")
            Layer14.RepreAddress2 = ReadDataView14(0, "RepreAddress2")
            Layer14.RepreTel = ReadDataView14(0, "RepreTel")
            Layer14.Designer1Quolification = ReadDataView14(0, "Designer1Quolification")
            Layer14.Designer1Regist1 = ReadDataView14(0, "Designer1Regist1")
            Layer14.Designer1Num1 = ReadDataView14(0, "Designer1Num1")
            Layer14.Designer1Name = ReadDataView14(0, "Designer1Name")
            Layer14.Designer1Office = ReadDataView14(0, "Designer1Office")
            Layer14.Designer1Regist2 = ReadDataView14(0, "Designer1Regist2")
            Layer14.Designer1Num2 = ReadDataView14(0, "Designer1Num2")
            Layer14.Designer1OfficeName = ReadDataView14(0, "Designer1OfficeName")
            Layer14.Designer1Mail = ReadDataView14(0, "Designer1Mail")
            Layer14.Designer1Address1 = ReadDataView14(0, "Designer1Address1")
            Layer14.Designer1Address2 = ReadDataView14(0, "Designer1Address2")
            Layer14.Designer1Tel = ReadDataView14(0, "Designer1Tel")
            Layer14.Designer1Books = ReadDataView14(0, "Designer1Books")
            Layer14.Designer2Quolification = ReadDataView14(0, "Designer2Quolification")
            Layer14.Designer2Regist1 = ReadDataView14(0, "Designer2Regist1")
            Layer14.Designer2Num1 = ReadDataView14(0, "Designer2Num1")
            Layer14.Designer2Name = ReadDataView14(0, "Designer2Name")
            Layer14.Designer2Office = ReadDataView14(0, "Designer2Office")
            Layer14.Designer2Regist2 = ReadDataView14(0, "Designer2Regist2")
            Layer14.Designer2Num2 = ReadDataView14(0, "Designer2Num2")
            Layer14.Designer2OfficeName = ReadDataView14(0, "Designer2OfficeName")
            Layer14.Designer2Mail = ReadDataView14(0, "Designer2Mail")
            Layer14.Designer2Address1 = ReadDataView14(0, "Designer2Address1")
            Layer14.Designer2Address2 = ReadDataView14(0, "Designer2Address2")
            Layer14.Designer2Tel = ReadDataView14(0, "Designer2Tel")
            Layer14.Designer2Books = ReadDataView14(0, "Designer2Books")
            Layer14.Designer3Quolification = ReadDataView14(0, "Designer3Quolification")
            Layer14.Designer3Regist1 = ReadDataView14(0, "Designer3Regist1")
            Layer14.Designer3Num1 = ReadDataView14(0, "Designer3Num1")
            Layer14.Designer3Name = ReadDataView14(0, "Designer3Name")
            Layer14.Designer3Office = ReadDataView14(0, "Designer3Office")
            Layer14.Designer3Regist2 = ReadDataView14(0, "Designer3Regist2")
            Layer14.Designer3Num2 = ReadDataView14(0, "Designer3Num2")
            Layer14.Designer3OfficeName = ReadDataView14(0, "Designer3OfficeName")
            Layer14.Designer3Mail = ReadDataView14(0, "Designer3Mail")
            Layer14.Designer3Address1 = ReadDataView14(0, "Designer3Address1")
            Layer14.Designer3Address2 = ReadDataView14(0, "Designer3Address2")
            Layer14.Designer3Tel = ReadDataView14(0, "Designer3Tel")
            Layer14.Designer3Books = ReadDataView14(0, "Designer3Books")
            Layer14.Designer4Quolification = ReadDataView14(0, "Designer4Quolification")
            Layer14.Designer4Regist1 = ReadDataView14(0, "Designer4Regist1")
            Layer14.Designer4Num1 = ReadDataView14(0, "Designer4Num1")
            Layer14.Designer4Name = ReadDataView14(0, "Designer4Name")
            Layer14.Designer4Office = ReadDataView14(0, "Designer4Office")
            Layer14.Designer4Regist2 = ReadDataView14(0, "Designer4Regist2")
            Layer14.Designer4Num2 = ReadDataView14(0, "Designer4Num2")
            Layer14.Designer4OfficeName = ReadDataView14(0, "Designer4OfficeName")
            Layer14.Designer4Mail = ReadDataView14(0, "Designer4Mail")
            Layer14.Designer4Address1 = ReadDataView14(0, "Designer4Address1")
            Layer14.Designer4Address2 = ReadDataView14(0, "Designer4Address2")
            Layer14.Designer4Tel = ReadDataView14(0, "Designer4Tel")
            Layer14.Designer4Books = ReadDataView14(0, "Designer4Books")
        Else
            ' No row for this HousingID, so every Layer14 field is blanked. Values from a
            ' previously shown housing are not left on the form.
            Call Layer14Clear()
        End If

        ' The same filter text is rebuilt for the second view. DataView14_1 keeps its own
        ' RowFilter, which must be set separately.
        str = "HousingID = " & SelectIndex

        DataView14_1.RowFilter = str

        Cnt = DataView14_1.Count


        ' Same guard as for DataView14: row 0 is only read once the filtered view is known to hold
        ' at least one row.
        If Cnt > 0 Then
            Layer14_1.ConstName = ReadDataView14_1(0, "ConstName")
            Layer14_1.ConstRegist = ReadDataView14_1(0, "ConstRegist")
            Layer14_1.ConstNum = ReadDataView14_1(0, "ConstNum")
            Layer14_1.ConstOfficeName = ReadDataView14_1(0, "ConstOfficeName")
            Layer14_1.ConstMail = ReadDataView14_1(0, "ConstMail")
            Layer14_1.ConstAddress1 = ReadDataView14_1(0, "ConstAddress1")
            Layer14_1.ConstAddress2 = ReadDataView14_1(0, "ConstAddress2")
            Layer14_1.ConstTel = ReadDataView14_1(0, "ConstTel")
            Layer14_1.SiteAddress11 = ReadDataView14_1(0, "SiteAddress11")
            Layer14_1.SiteAddress12 = ReadDataView14_1(0, "SiteAddress12")
            Layer14_1.SiteAddress21 = ReadDataView14_1(0, "SiteAddress21")
            Layer14_1.SiteAddress22 = ReadDataView14_1(0, "SiteAddress22")
            Layer14_1.SiteAreaUse = ReadDataView14_1(0, "SiteAreaUse")
            Layer14_1.SiteAreaOtherAddress = ReadDataView14_1(0, "SiteAreaOtherAddress")
            Layer14_1.StructureClass = ReadDataView14_1(0, "StructureClass")
            Layer14_1.StructureClassName = ReadDataView14_1(0, "StructureClassName")
            ' The height is read as Double and the Const1 value below as Integer. A null in either
            ' becomes 0 rather than "".
            Layer14_1.StructureHeight = ReadDataView14_1dbl(0, "StructureHeight")
            Layer14_1.StructureConst1 = ReadDataView14_1int(0, "StructureConst1")
            Layer14_1.StructureConst2 = ReadDataView14_1(0, "StructureConst2")
            Layer14_1.StructureArea1 = ReadDataView14_1dbl(0, "StructureArea1")
            ' ConstArea(0) and (1) copy the two areas, and ConstArea(2) is their sum. For example,
            ' 120.5 and 30.25 give 150.75. A null area counts as 0, so the total still adds up.
            ConstArea(0) = Layer14_1.StructureArea1
            Layer14_1.StructureArea2 = ReadDataView14_1dbl(0, "StructureArea2")
            ConstArea(1) = Layer14_1.StructureArea2
            ' The total must be computed after both parts are read. Moving it above the
            ' StructureArea2 line would sum a stale ConstArea(1).
            ConstArea(2) = ConstArea(0) + ConstArea(1)
            Layer14_1.StructureNum1 = ReadDataView14_1int(0, "StructureNum1")
            Constnum(0) = Layer14_1.StructureNum1
            Layer14_1.StructureNum2 = ReadDataView14_1int(0, "StructureNum2")
            Constnum(1) = Layer14_1.StructureNum2
            ' The Integer counterpart of the area total: StructureNum1 = 2 and StructureNum2 = 1
            ' give Constnum(2) = 3. A sum beyond the Integer range would throw OverflowException.
            Constnum(2) = Constnum(0) + Constnum(1)
            Layer14_1.StructureOther = ReadDataView14_1(0, "StructureOther")
            ' Start, completion and the two SpecDate groups keep year, month and day as separate
            ' strings. No date validation or parsing happens here.
            Layer14_1.StartDateYear = ReadDataView14_1(0, "StartDateYear")
            Layer14_1.StartDateMonth = ReadDataView14_1(0, "StartDateMonth")
            Layer14_1.StartDateDay = ReadDataView14_1(0, "StartDateDay")

            Layer14_1.CompletDateYear = ReadDataView14_1(0, "CompletDateYear")
            Layer14_1.CompletDateMonth = ReadDataView14_1(0, "CompletDateMonth")
            Layer14_1.CompletDateDay = ReadDataView14_1(0, "CompletDateDay")

            Layer14_1.SpecDate01Num = ReadDataView14_1(0, "SpecDate01Num")
            Layer14_1.SpecDate01Year = ReadDataView14_1(0, "SpecDate01Year")
            Layer14_1.SpecDate01Month = ReadDataView14_1(0, "SpecDate01Month")
            Layer14_1.SpecDate01Day = ReadDataView14_1(0, "SpecDate01Day")
            Layer14_1.SpecDate01Name = ReadDataView14_1(0, "SpecDate01Name")
            Layer14_1.SpecDate02Num = ReadDataView14_1(0, "SpecDate02Num")
            Layer14_1.SpecDate02Year = ReadDataView14_1(0, "SpecDate02Year")
            Layer14_1.SpecDate02Month = ReadDataView14_1(0, "SpecDate02Month")
            Layer14_1.SpecDate02Day = ReadDataView14_1(0, "SpecDate02Day")
            Layer14_1.SpecDate02Name = ReadDataView14_1(0, "SpecDate02Name")
            Layer14_1.Permission = ReadDataView14_1(0, "Permission")
        Else
            ' No matching row: Layer14_1, ConstArea and Constnum are all reset, so the totals drop
            ' to 0.
            Call Layer14_1Clear()
        End If

    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in DataView14 as a String. DBNull becomes "", so callers never
    ''' receive DBNull. rn must be below DataView14.Count.
    ''' </summary>
    Private Function ReadDataView14(ByVal rn As Integer, ByVal itm As String) As String
        ' IsDBNull catches a stored database null. A column name that does not exist throws before
        ' this test can return.
        If IsDBNull(DataView14(rn)(itm)) Then
            ReadDataView14 = ""
        Else
            ' A non-null value is assigned to the String return value through Visual Basic's
            ' implicit conversion. Numeric or date columns therefore come back as their text form.
            ReadDataView14 = DataView14(rn)(itm)
        End If

    End Function
    ''' <summary>
    ''' Same as ReadDataView14 but reads DataView14_1, whose filter is set separately in
    ''' PushTable14.
    ''' </summary>
    Private Function ReadDataView14_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView14_1(rn)(itm)) Then
            ReadDataView14_1 = ""
        Else
            ReadDataView14_1 = DataView14_1(rn)(itm)
        End If

    End Function
    ''' <summary>
    ''' Integer reader for DataView14_1: null becomes 0 so it can be summed straight into Constnum.
    ''' </summary>
    Private Function ReadDataView14_1int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView14_1(rn)(itm)) Then
            ReadDataView14_1int = 0
        Else
            ' The implicit conversion to Integer rounds fractional values to the nearest even
            ' integer. It throws OverflowException for values outside the Integer range and throws
            ' for text that is not numeric.
            ReadDataView14_1int = DataView14_1(rn)(itm)
        End If

    End Function
    ''' <summary>
    ''' Double reader for DataView14_1. Null becomes 0, which keeps the ConstArea arithmetic in
    ''' PushTable14 free of null checks.
    ''' </summary>
    Private Function ReadDataView14_1dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView14_1(rn)(itm)) Then
            ReadDataView14_1dbl = 0
        Else
            ' A non-null value is converted to Double on return. A non-numeric string in the
            ' column throws here.
            ReadDataView14_1dbl = DataView14_1(rn)(itm)
        End If

    End Function

    ''' <summary>
    ''' Blanks all twelve Layer18 fields with "", giving an empty bond and approval section.
    ''' </summary>
    Private Sub Layer18Clear()
        Layer18.Director = ""
        Layer18.PassesYear = ""
        Layer18.PassesMonth = ""
        Layer18.PassesDay = ""
        Layer18.Applicant = ""
        Layer18.Applicant2 = ""
        Layer18.BondNumber = ""
        Layer18.BondDateYear = ""
        Layer18.BondDateMonth = ""
        Layer18.BondDateDay = ""
        Layer18.BonderName = ""
        Layer18.BondNote = ""

    End Sub

    ''' <summary>
    ''' Sets every Layer14 field to "". This is the same value ReadDataView14 returns for a null
    ''' column, so a missing record and an all-null record print the same.
    ''' </summary>
    Private Sub Layer14Clear()
        Layer14.OwnerKana = ""
        Layer14.OwnerName = ""
        Layer14.OwnerMail = ""
        Layer14.OwnerAddress1 = ""
        Layer14.OwnerAddress2 = ""
        Layer14.OwnerTel = ""
        Layer14.RepreQuolification = ""
        Layer14.RepreRegist1 = ""
        Layer14.RepreNum1 = ""
        Layer14.RepreName = ""
        Layer14.RepreOffice = ""
        Layer14.RepreRegist2 = ""
        Layer14.RepreNum2 = ""
        Layer14.RepreOfficeName = ""
        Layer14.RepreMail = ""
        Layer14.RepreAddress1 = ""
        Layer14.RepreAddress2 = ""
        Layer14.RepreTel = ""
        Layer14.Designer1Quolification = ""
        Layer14.Designer1Regist1 = ""
        Layer14.Designer1Num1 = ""
        Layer14.Designer1Name = ""
        Layer14.Designer1Office = ""
        Layer14.Designer1Regist2 = ""
        Layer14.Designer1Num2 = ""
        Layer14.Designer1OfficeName = ""
        Layer14.Designer1Mail = ""
        Layer14.Designer1Address1 = ""
        Layer14.Designer1Address2 = ""
        Layer14.Designer1Tel = ""
        Layer14.Designer1Books = ""
        Layer14.Designer2Quolification = ""
        Layer14.Designer2Regist1 = ""
        Layer14.Designer2Num1 = ""
        Layer14.Designer2Name = ""
        Layer14.Designer2Office = ""
        Layer14.Designer2Regist2 = ""
        Layer14.Designer2Num2 = ""
        Layer14.Designer2OfficeName = ""
        Layer14.Designer2Mail = ""
        Layer14.Designer2Address1 = ""
        Layer14.Designer2Address2 = ""
        Layer14.Designer2Tel = ""
        Layer14.Designer2Books = ""
        Layer14.Designer3Quolification = ""
        Layer14.Designer3Regist1 = ""
        Layer14.Designer3Num1 = ""
        Layer14.Designer3Name = ""
        Layer14.Designer3Office = ""
        Layer14.Designer3Regist2 = ""
        Layer14.Designer3Num2 = ""
        Layer14.Designer3OfficeName = ""
        Layer14.Designer3Mail = ""
        Layer14.Designer3Address1 = ""
        Layer14.Designer3Address2 = ""
        Layer14.Designer3Tel = ""
        Layer14.Designer3Books = ""
        Layer14.Designer4Quolification = ""
        Layer14.Designer4Regist1 = ""
        Layer14.Designer4Num1 = ""
        Layer14.Designer4Name = ""
        Layer14.Designer4Office = ""
        Layer14.Designer4Regist2 = ""
        Layer14.Designer4Num2 = ""
        Layer14.Designer4OfficeName = ""
        Layer14.Designer4Mail = ""
        Layer14.Designer4Address1 = ""
        Layer14.Designer4Address2 = ""
        Layer14.Designer4Tel = ""
        Layer14.Designer4Books = ""

    End Sub
    ''' <summary>
    ''' Resets Layer14_1 so each field holds what its reader would return for a null. Text fields
    ''' get "", while StructureHeight, StructureConst1, the two areas and the two numbers get 0,
    ''' matching the int and dbl readers.
    ''' </summary>
    Private Sub Layer14_1Clear()
        Layer14_1.ConstName = ""
        Layer14_1.ConstRegist = ""
        Layer14_1.ConstNum = ""
        Layer14_1.ConstOfficeName = ""
        Layer14_1.ConstMail = ""
        Layer14_1.ConstAddress1 = ""
        Layer14_1.ConstAddress2 = ""
        Layer14_1.ConstTel = ""
        Layer14_1.SiteAddress11 = ""
        Layer14_1.SiteAddress12 = ""
        Layer14_1.SiteAddress21 = ""
        Layer14_1.SiteAddress22 = ""
        Layer14_1.SiteAreaUse = ""
        Layer14_1.SiteAreaOtherAddress = ""
        Layer14_1.StructureClass = ""
        Layer14_1.StructureClassName = ""
        ' ConstArea and Constnum are reset to 0 too, so their totals match an all-null record.
        ConstArea(0) = 0
        ConstArea(1) = 0
        ConstArea(2) = 0
        Constnum(0) = 0
        Constnum(1) = 0
        Constnum(2) = 0
        ' These fields are numeric, unlike the rest of Layer14_1, so they take 0. StructureConst2
        ' stays a string field and gets "".
        Layer14_1.StructureHeight = 0
        Layer14_1.StructureConst1 = 0
        Layer14_1.StructureConst2 = ""
        Layer14_1.StructureArea1 = 0
        Layer14_1.StructureArea2 = 0
        Layer14_1.StructureNum1 = 0
        Layer14_1.StructureNum2 = 0
        Layer14_1.StructureOther = ""
        Layer14_1.StartDateYear = ""
        Layer14_1.StartDateMonth = ""
        Layer14_1.StartDateDay = ""
        Layer14_1.CompletDateYear = ""
        Layer14_1.CompletDateMonth = ""
        Layer14_1.CompletDateDay = ""
        Layer14_1.SpecDate01Num = ""
        Layer14_1.SpecDate01Year = ""
        Layer14_1.SpecDate01Month = ""
        Layer14_1.SpecDate01Day = ""
        Layer14_1.SpecDate01Name = ""
        Layer14_1.SpecDate02Num = ""
        Layer14_1.SpecDate02Year = ""
        Layer14_1.SpecDate02Month = ""
        Layer14_1.SpecDate02Day = ""
        Layer14_1.SpecDate02Name = ""
        Layer14_1.Permission = ""

    End Sub

    ''' <summary>
    ''' Turns the seven menu items into a single-choice group: all are unchecked first, then only
    ''' item n is checked.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        ' Unchecking every item first means the previous choice never stays checked alongside the
        ' new one.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False
        ' An n outside 1 to 7, including 0, matches no case, so all seven items stay unchecked.
        Select Case n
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


    ''' <summary>
    ''' WithEvents lets event handlers in the class attach to these menu items with Handles clauses.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
End Class
