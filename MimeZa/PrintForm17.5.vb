' Loads the currently selected housing record into the holders Layer26 to Layer29, reading from
' DataView26 to DataView29. It also keeps seven menu items checked one at a time. Each PushTable
' method builds a RowFilter from SelectIndex and reads only row 0 through its own typed readers,
' which turn DBNull into "" or 0. When no row matches, the method calls the matching LayerNNClear,
' so no values from an earlier record remain. PushTable28 also filters on the building number
' wRidgeNum(num), so SelectIndex, and for that method num, must be set before the call. Each
' filter stays on its DataView afterwards, so any later reader of that view sees only the filtered
' rows.
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input
Imports MimeZa.common

Partial Public Class PrintForm17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These seven items form one group that SetMenuItem drives, so at most one of them is checked
    ''' at a time.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Filters DataView26 down to the selected housing record and copies its first matching row
    ''' into Layer26. Every field except RemovelApplication goes through the string reader, so dates
    ''' arrive as separate year, month and day strings rather than as a parsed date. A caller that
    ''' changes SelectIndex must call this again, because Layer26 keeps whatever values were last
    ''' copied.
    ''' </summary>
    Private Sub PushTable26()
        Dim Filter As String
        Dim count As Integer
        ' With SelectIndex = 12 the filter is "HousingID = 12". Assigning RowFilter re-evaluates
        ' the view at once, so the Count read next already reflects the new filter.
        Filter = "HousingID = " & SelectIndex
        DataView26.RowFilter = Filter
        count = DataView26.Count
        If count > 0 Then
            ' Only row 0 is read, so if several rows share the HousingID, the first in the view's
            ' current sort order wins and the others are ignored.
            Layer26.PassesYear = ReadDataView26(0, "PassesYear")
            Layer26.PassesMonth = ReadDataView26(0, "PassesMonth")
            Layer26.PassesDay = ReadDataView26(0, "PassesDay")
            Layer26.Director = ReadDataView26(0, "Director")
            Layer26.OwnerName = ReadDataView26(0, "OwnerName")
            Layer26.OwnerMail = ReadDataView26(0, "OwnerMail")
            Layer26.OwnerAddress1 = ReadDataView26(0, "OwnerAddress1")
            Layer26.OwnerAddress2 = ReadDataView26(0, "OwnerAddress2")
            Layer26.OwnerTel = ReadDataView26(0, "OwnerTel")
            Layer26.ConstName = ReadDataView26(0, "ConstName")
            Layer26.ConstOfficeName = ReadDataView26(0, "ConstOfficeName")
            Layer26.ConstMail = ReadDataView26(0, "ConstMail")
            Layer26.ConstAddress1 = ReadDataView26(0, "ConstAddress1")
            Layer26.ConstAddress2 = ReadDataView26(0, "ConstAddress2")
            Layer26.ConstTel = ReadDataView26(0, "ConstTel")
            Layer26.SuperName = ReadDataView26(0, "SuperName")
            Layer26.SuperOfficeName = ReadDataView26(0, "SuperOfficeName")
            Layer26.SuperMail = ReadDataView26(0, "SuperMail")
            Layer26.SuperAddress1 = ReadDataView26(0, "SuperAddress1")
            Layer26.SuperAddress2 = ReadDataView26(0, "SuperAddress2")
            Layer26.SuperTel = ReadDataView26(0, "SuperTel")
            Layer26.BondNumber = ReadDataView26(0, "BondNumber")
            Layer26.BondDateYear = ReadDataView26(0, "BondDateYear")
            Layer26.BondDateMonth = ReadDataView26(0, "BondDateMonth")
            Layer26.BondDateDay = ReadDataView26(0, "BondDateDay")
            Layer26.BonderName = ReadDataView26(0, "BonderName")
            Layer26.RemovalName = ReadDataView26(0, "RemovalName")
            Layer26.RemovalOfficeName = ReadDataView26(0, "RemovalOfficeName")
            Layer26.RemovalMail = ReadDataView26(0, "RemovalMail")
            Layer26.RemovalAddress1 = ReadDataView26(0, "RemovalAddress1")
            Layer26.RemovalAddress2 = ReadDataView26(0, "RemovalAddress2")
            Layer26.RemovalTel = ReadDataView26(0, "RemovalTel")
            ' RemovelApplication is the only Layer26 field read as an Integer, and it is reset to
            ' 0 rather than "" in Layer26Clear.
            Layer26.RemovelApplication = ReadDataView26int(0, "RemovelApplication")
        Else
            ' No matching row blanks every Layer26 field. A record without this data therefore
            ' prints empty values rather than the previous record's values.
            Layer26Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns the named column of view row rn as a String, mapping DBNull to "". The caller must
    ''' keep rn below DataView26.Count; PushTable26 only passes 0 after checking that Count is above
    ''' 0.
    ''' </summary>
    Private Function ReadDataView26(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView26.Item(rn).Item(itm)) Then
            ReadDataView26 = ""
        Else
            ReadDataView26 = CType(DataView26.Item(rn).Item(itm), String)
        End If
    End Function

    ''' <summary>
    ''' Same as ReadDataView26 but converts to Integer, with DBNull giving 0, so a missing value
    ''' looks the same as a stored 0. CType follows Visual Basic conversion rules: a numeric string
    ''' such as "7" parses to 7, and a stored 2.5 rounds to 2.
    ''' </summary>
    Private Function ReadDataView26int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView26.Item(rn).Item(itm)) Then
            ReadDataView26int = 0
        Else
            ReadDataView26int = CType(DataView26.Item(rn).Item(itm), Integer)
        End If
    End Function

    ''' <summary>
    ''' Works like PushTable26 against DataView27 and Layer27, but chooses the reader by field type:
    ''' codes and counts as Integer, money as Long, areas as Double, and date parts and building
    ''' numbers as String.
    ''' </summary>
    Private Sub PushTable27()
        Dim Filter As String
        Dim count As Integer
        Filter = "HousingID = " & SelectIndex
        DataView27.RowFilter = Filter
        count = DataView27.Count
        If count > 0 Then
            Layer27.OwnerClass = ReadDataView27int(0, "OwnerClass")
            Layer27.OwnerType = ReadDataView27int(0, "OwnerType")
            ' OwnerCapital and the BuildingConstExpense fields use the Long reader, so amounts
            ' beyond the Integer range of about 2.1 billion still convert.
            Layer27.OwnerCapital = ReadDataView27lng(0, "OwnerCapital")
            Layer27.Address0101 = ReadDataView27(0, "Address0101")
            Layer27.Address0102 = ReadDataView27(0, "Address0102")
            Layer27.CityPlan = ReadDataView27int(0, "CityPlan")
            Layer27.StartDateYear = ReadDataView27(0, "StartDateYear")
            Layer27.StartDateMonth = ReadDataView27(0, "StartDateMonth")
            Layer27.StartDateDay = ReadDataView27(0, "StartDateDay")
            Layer27.CompletDateYear = ReadDataView27(0, "CompletDateYear")
            Layer27.CompletDateMonth = ReadDataView27(0, "CompletDateMonth")
            Layer27.CompletDateDay = ReadDataView27(0, "CompletDateDay")
            Layer27.PeriodYear = ReadDataView27int(0, "PeriodYear")
            Layer27.PeriodMonth = ReadDataView27int(0, "PeriodMonth")
            Layer27.ConstClass = ReadDataView27int(0, "ConstClass")
            Layer27.MainUseNum = ReadDataView27int(0, "MainUseNum")
            Layer27.MainUseClass1 = ReadDataView27int(0, "MainUseClass1")
            Layer27.MainUseClass2 = ReadDataView27int(0, "MainUseClass2")
            Layer27.MainUseClass3 = ReadDataView27int(0, "MainUseClass3")
            Layer27.BuildingNum1 = ReadDataView27(0, "BuildingNum1")
            Layer27.BuildingNum2 = ReadDataView27(0, "BuildingNum2")
            Layer27.BuildingNum3 = ReadDataView27(0, "BuildingNum3")
            Layer27.BuildingUseClass1 = ReadDataView27(0, "BuildingUseClass1")
            Layer27.BuildingUseClass2 = ReadDataView27(0, "BuildingUseClass2")
            Layer27.BuildingUseClass3 = ReadDataView27(0, "BuildingUseClass3")
            Layer27.BuildingUse1 = ReadDataView27int(0, "BuildingUse1")
            Layer27.BuildingUse2 = ReadDataView27int(0, "BuildingUse2")
            Layer27.BuildingUse3 = ReadDataView27int(0, "BuildingUse3")
            Layer27.BuildingStructure1 = ReadDataView27int(0, "BuildingStructure1")
            Layer27.BuildingStructure2 = ReadDataView27int(0, "BuildingStructure2")
            Layer27.BuildingStructure3 = ReadDataView27int(0, "BuildingStructure3")
            ' Floor and site areas go through the Double reader, so fractional values such as 85.5
            ' are kept rather than rounded.
            Layer27.BuildingFloorArea1 = ReadDataView27dbl(0, "BuildingFloorArea1")
            Layer27.BuildingFloorArea2 = ReadDataView27dbl(0, "BuildingFloorArea2")
            Layer27.BuildingFloorArea3 = ReadDataView27dbl(0, "BuildingFloorArea3")
            Layer27.BuildingConstExpense1 = ReadDataView27lng(0, "BuildingConstExpense1")
            Layer27.BuildingConstExpense2 = ReadDataView27lng(0, "BuildingConstExpense2")
            Layer27.BuildingConstExpense3 = ReadDataView27lng(0, "BuildingConstExpense3")
            Layer27.BuildingLayer1 = ReadDataView27int(0, "BuildingLayer1")
            Layer27.BuildingLayer2 = ReadDataView27int(0, "BuildingLayer2")
            Layer27.BuildingLayer3 = ReadDataView27int(0, "BuildingLayer3")
            Layer27.BuildingLayerUnder1 = ReadDataView27int(0, "BuildingLayerUnder1")
            Layer27.BuildingLayerUnder2 = ReadDataView27int(0, "BuildingLayerUnder2")
            Layer27.BuildingLayerUnder3 = ReadDataView27int(0, "BuildingLayerUnder3")
            Layer27.BuildingSiteArea = ReadDataView27dbl(0, "BuildingSiteArea")
        Else
            ' When nothing matches, Layer27Clear resets numbers to 0 and text to "", following the
            ' same per-field types used above.
            Layer27Clear()
        End If
    End Sub

    Private Function ReadDataView27(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView27.Item(rn).Item(itm)) Then
            ReadDataView27 = ""
        Else
            ReadDataView27 = CType(DataView27.Item(rn).Item(itm), String)
        End If
    End Function

    Private Function ReadDataView27int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView27.Item(rn).Item(itm)) Then
            ReadDataView27int = 0
        Else
            ReadDataView27int = CType(DataView27.Item(rn).Item(itm), Integer)
        End If
    End Function

    ''' <summary>
    ''' Long variant of the DataView27 reader; DBNull yields 0, and rn must be a valid row index of
    ''' the filtered view.
    ''' </summary>
    Private Function ReadDataView27lng(ByVal rn As Integer, ByVal itm As String) As Long
        If IsDBNull(DataView27.Item(rn).Item(itm)) Then
            ReadDataView27lng = 0
        Else
            ReadDataView27lng = CType(DataView27.Item(rn).Item(itm), Long)
        End If
    End Function

    ''' <summary>
    ''' Double variant of the DataView27 reader; DBNull yields 0, and a non-numeric stored value
    ''' raises a conversion exception.
    ''' </summary>
    Private Function ReadDataView27dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView27.Item(rn).Item(itm)) Then
            ReadDataView27dbl = 0
        Else
            ReadDataView27dbl = CType(DataView27.Item(rn).Item(itm), Double)
        End If
    End Function

    ''' <summary>
    ''' Loads one building's row. wRidgeNum(num) picks the building Number within the selected
    ''' housing record. num must be within wRidgeNum's bounds (0 to 200), otherwise this throws
    ''' before the filter is changed.
    ''' </summary>
    Private Sub PushTable28()
        Dim Filter As String
        Dim count As Integer
        Dim lTemp As Integer
        ' The building number comes from the shared array wRidgeNum at index num, so num selects
        ' which building of the housing record is loaded.
        lTemp = wRidgeNum(num)
        ' With SelectIndex = 12 and wRidgeNum(num) = 3 the filter becomes "HousingID = 12 And
        ' Number = 3", so at most the rows for that one building remain.
        Filter = "HousingID = " & SelectIndex & " And Number = " & lTemp
        DataView28.RowFilter = Filter
        count = DataView28.Count
        If count > 0 Then
            ' When a row is found, Number is read back from it and so equals the lTemp used in the
            ' filter. After Layer28Clear it is 0 instead.
            Layer28.Number = ReadDataView28int(0, "Number")
            Layer28.EstablishClass = ReadDataView28int(0, "EstablishClass")
            Layer28.FundKind = ReadDataView28int(0, "FundKind")
            Layer28.ConstMethod = ReadDataView28int(0, "ConstMethod")
            Layer28.ResidenceKind = ReadDataView28int(0, "ResidenceKind")
            Layer28.UseKind = ReadDataView28int(0, "UseKind")
            Layer28.HouseNum1 = ReadDataView28int(0, "HouseNum1")
            Layer28.HouseNum2 = ReadDataView28int(0, "HouseNum2")
            Layer28.HouseNum3 = ReadDataView28int(0, "HouseNum3")
            Layer28.HouseNum4 = ReadDataView28int(0, "HouseNum4")
            Layer28.FloorArea1 = ReadDataView28dbl(0, "FloorArea1")
            Layer28.FloorArea2 = ReadDataView28dbl(0, "FloorArea2")
            Layer28.FloorArea3 = ReadDataView28dbl(0, "FloorArea3")
            Layer28.FloorArea4 = ReadDataView28dbl(0, "FloorArea4")
        Else
            ' A building number with no row leaves Layer28 all zeros, including Number, and not
            ' the previous building's values.
            Layer28Clear()
        End If
    End Sub

    Private Function ReadDataView28(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView28.Item(rn).Item(itm)) Then
            ReadDataView28 = ""
        Else
            ReadDataView28 = CType(DataView28.Item(rn).Item(itm), String)
        End If
    End Function

    Private Function ReadDataView28int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView28.Item(rn).Item(itm)) Then
            ReadDataView28int = 0
        Else
            ReadDataView28int = CType(DataView28.Item(rn).Item(itm), Integer)
        End If
    End Function

    Private Function ReadDataView28dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView28.Item(rn).Item(itm)) Then
            ReadDataView28dbl = 0
        Else
            ReadDataView28dbl = CType(DataView28.Item(rn).Item(itm), Double)
        End If
    End Function

    ''' <summary>
    ''' Works like PushTable26 against DataView29 and Layer29, filtering on HousingID alone. Every
    ''' field is numeric: the Integer reader handles codes and counts, the Double reader handles
    ''' UseArea, and the Long reader handles BuildingPrise.
    ''' </summary>
    Private Sub PushTable29()
        Dim Filter As String
        Dim count As Integer
        Filter = "HousingID = " & SelectIndex
        DataView29.RowFilter = Filter
        count = DataView29.Count
        If count > 0 Then
            Layer29.MainUseNum = ReadDataView29int(0, "MainUseNum")
            Layer29.MainUseClass1 = ReadDataView29int(0, "MainUseClass1")
            Layer29.MainUseClass2 = ReadDataView29int(0, "MainUseClass2")
            Layer29.MainUseClass3 = ReadDataView29int(0, "MainUseClass3")
            Layer29.RemovalCause = ReadDataView29int(0, "RemovalCause")
            Layer29.StructureClass = ReadDataView29int(0, "StructureClass")
            Layer29.BuildingNumber = ReadDataView29int(0, "BuildingNumber")
            Layer29.ResidenceNumber = ReadDataView29int(0, "ResidenceNumber")
            Layer29.UseKind = ReadDataView29int(0, "UseKind")
            Layer29.UseArea = ReadDataView29dbl(0, "UseArea")
            ' BuildingPrise uses the Long reader, matching the width used for the money fields in
            ' PushTable27.
            Layer29.BuildingPrise = ReadDataView29lng(0, "BuildingPrise")
        Else
            Layer29Clear()
        End If
    End Sub

    Private Function ReadDataView29(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView29.Item(rn).Item(itm)) Then
            ReadDataView29 = ""
        Else
            ReadDataView29 = CType(DataView29.Item(rn).Item(itm), String)
        End If
    End Function

    Private Function ReadDataView29int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView29.Item(rn).Item(itm)) Then
            ReadDataView29int = 0
        Else
            ReadDataView29int = CType(DataView29.Item(rn).Item(itm), Integer)
        End If
    End Function

    Private Function ReadDataView29lng(ByVal rn As Integer, ByVal itm As String) As Long
        If IsDBNull(DataView29.Item(rn).Item(itm)) Then
            ReadDataView29lng = 0
        Else
            ReadDataView29lng = CType(DataView29.Item(rn).Item(itm), Long)
        End If
    End Function

    Private Function ReadDataView29dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView29.Item(rn).Item(itm)) Then
            ReadDataView29dbl = 0
        Else
            ReadDataView29dbl = CType(DataView29.Item(rn).Item(itm), Double)
        End If
    End Function

    ''' <summary>
    ''' Resets every field that PushTable26 fills, using "" for text and 0 for RemovelApplication. A
    ''' field added to PushTable26 needs a matching line here, or it keeps the previous record's
    ''' value whenever no row matches.
    ''' </summary>
    Private Sub Layer26Clear()
        Layer26.PassesYear = ""
        Layer26.PassesMonth = ""
        Layer26.PassesDay = ""
        Layer26.Director = ""
        Layer26.OwnerName = ""
        Layer26.OwnerMail = ""
        Layer26.OwnerAddress1 = ""
        Layer26.OwnerAddress2 = ""
        Layer26.OwnerTel = ""
        Layer26.ConstName = ""
        Layer26.ConstOfficeName = ""
        Layer26.ConstMail = ""
        Layer26.ConstAddress1 = ""
        Layer26.ConstAddress2 = ""
        Layer26.ConstTel = ""
        Layer26.SuperName = ""
        Layer26.SuperOfficeName = ""
        Layer26.SuperMail = ""
        Layer26.SuperAddress1 = ""
        Layer26.SuperAddress2 = ""
        Layer26.SuperTel = ""
        Layer26.BondNumber = ""
        Layer26.BondDateYear = ""
        Layer26.BondDateMonth = ""
        Layer26.BondDateDay = ""
        Layer26.BonderName = ""
        Layer26.RemovalName = ""
        Layer26.RemovalOfficeName = ""
        Layer26.RemovalMail = ""
        Layer26.RemovalAddress1 = ""
        Layer26.RemovalAddress2 = ""
        Layer26.RemovalTel = ""
        Layer26.RemovelApplication = 0
    End Sub

    ''' <summary>
    ''' Mirrors PushTable27 field for field. The six date parts and the BuildingNum and
    ''' BuildingUseClass fields are strings, and the rest are numeric zeros.
    ''' </summary>
    Private Sub Layer27Clear()
        Layer27.OwnerClass = 0
        Layer27.OwnerType = 0
        Layer27.OwnerCapital = 0
        Layer27.Address0101 = ""
        Layer27.Address0102 = ""
        Layer27.CityPlan = 0
        Layer27.StartDateYear = ""
        Layer27.StartDateMonth = ""
        Layer27.StartDateDay = ""
        Layer27.CompletDateYear = ""
        Layer27.CompletDateMonth = ""
        Layer27.CompletDateDay = ""
        Layer27.PeriodYear = 0
        Layer27.PeriodMonth = 0
        Layer27.ConstClass = 0
        Layer27.MainUseNum = 0
        Layer27.MainUseClass1 = 0
        Layer27.MainUseClass2 = 0
        Layer27.MainUseClass3 = 0
        Layer27.BuildingNum1 = ""
        Layer27.BuildingNum2 = ""
        Layer27.BuildingNum3 = ""
        Layer27.BuildingUseClass1 = ""
        Layer27.BuildingUseClass2 = ""
        Layer27.BuildingUseClass3 = ""
        Layer27.BuildingUse1 = 0
        Layer27.BuildingUse2 = 0
        Layer27.BuildingUse3 = 0
        Layer27.BuildingStructure1 = 0
        Layer27.BuildingStructure2 = 0
        Layer27.BuildingStructure3 = 0
        Layer27.BuildingFloorArea1 = 0
        Layer27.BuildingFloorArea2 = 0
        Layer27.BuildingFloorArea3 = 0
        Layer27.BuildingConstExpense1 = 0
        Layer27.BuildingConstExpense2 = 0
        Layer27.BuildingConstExpense3 = 0
        Layer27.BuildingLayer1 = 0
        Layer27.BuildingLayer2 = 0
        Layer27.BuildingLayer3 = 0
        Layer27.BuildingLayerUnder1 = 0
        Layer27.BuildingLayerUnder2 = 0
        Layer27.BuildingLayerUnder3 = 0
        Layer27.BuildingSiteArea = 0
    End Sub

    ''' <summary>
    ''' Mirrors PushTable28. Every Layer28 field is numeric, so all are reset to 0.
    ''' </summary>
    Private Sub Layer28Clear()
        Layer28.Number = 0
        Layer28.EstablishClass = 0
        Layer28.FundKind = 0
        Layer28.ConstMethod = 0
        Layer28.ResidenceKind = 0
        Layer28.UseKind = 0
        Layer28.HouseNum1 = 0
        Layer28.HouseNum2 = 0
        Layer28.HouseNum3 = 0
        Layer28.HouseNum4 = 0
        Layer28.FloorArea1 = 0
        Layer28.FloorArea2 = 0
        Layer28.FloorArea3 = 0
        Layer28.FloorArea4 = 0
    End Sub

    ''' <summary>
    ''' Mirrors PushTable29. Every Layer29 field is numeric, so all are reset to 0.
    ''' </summary>
    Private Sub Layer29Clear()
        Layer29.MainUseNum = 0
        Layer29.MainUseClass1 = 0
        Layer29.MainUseClass2 = 0
        Layer29.MainUseClass3 = 0
        Layer29.RemovalCause = 0
        Layer29.StructureClass = 0
        Layer29.BuildingNumber = 0
        Layer29.ResidenceNumber = 0
        Layer29.UseKind = 0
        Layer29.UseArea = 0
        Layer29.BuildingPrise = 0
    End Sub


    ''' <summary>
    ''' Unchecks all seven items first, then checks only the one matching n. This keeps exactly one
    ''' checked for n from 1 to 7.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        ' Any n outside 1 to 7, such as 0, matches no Case, so the call just leaves every item
        ' unchecked.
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

End Class
