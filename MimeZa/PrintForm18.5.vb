' Fills the layer objects that back this print form from the record of the housing item in
' SelectIndex. Each push method filters its DataView with the same "HousingID = " expression and
' copies row 0 into a layer, one column at a time. The column reads go through small helpers that
' turn database nulls into "" or 0. When the filter matches nothing, the matching Clear method
' resets every field, so values from an earlier selection are not left behind. SelectIndex must be
' set before a push runs, and each view keeps its RowFilter afterwards. SetMenuItem keeps at most
' one of seven menu items checked.
Partial Public Class PrintForm18
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the selected housing record into Layer82 and Layer82_1, filling each from its own
    ''' view. The filter is built from SelectIndex by string concatenation with no quoting, so it
    ''' works as a numeric comparison: SelectIndex 12 gives "HousingID = 12". Both views take the
    ''' same filter but are checked on their own. One layer can be filled while the other is cleared
    ''' if only one view has a matching row.
    ''' </summary>
    Private Sub PushTable82()
        '対象物件をセット
        Dim vfilter As String
        ' 抽出
        vfilter = "HousingID = " & SelectIndex
        ' Assigning RowFilter applies the filter to the view straight away, so the Count read next
        ' already counts only the rows for this housing ID.
        DataView82.RowFilter = vfilter
        'VIEW行数
        Dim irow As Int32 = DataView82.Count
        ' Only the first matching row (index 0) is copied. If several rows share the housing ID,
        ' the rest are ignored, and which row comes first depends on the view's sort order.
        If irow > 0 Then
            ' Every column goes through ReadDataView82, so a null in the database becomes "" on
            ' the layer instead of raising a cast error. The list of columns here must stay in
            ' step with Layer82Clear. Otherwise a field could keep a stale value when no row
            ' matches.
            Layer82.OwnerKana = ReadDataView82(0, "OwnerKana")
            Layer82.OwnerName = ReadDataView82(0, "OwnerName")
            Layer82.OwnerMail = ReadDataView82(0, "OwnerMail")
            Layer82.OwnerAddress1 = ReadDataView82(0, "OwnerAddress1")
            Layer82.OwnerAddress2 = ReadDataView82(0, "OwnerAddress2")
            Layer82.OwnerTel = ReadDataView82(0, "OwnerTel")
            Layer82.RepreQuolification = ReadDataView82(0, "RepreQuolification")
            Layer82.RepreRegist1 = ReadDataView82(0, "RepreRegist1")
            Layer82.RepreNum1 = ReadDataView82(0, "RepreNum1")
            Layer82.RepreName = ReadDataView82(0, "RepreName")
            Layer82.RepreOffice = ReadDataView82(0, "RepreOffice")
            Layer82.RepreRegist2 = ReadDataView82(0, "RepreRegist2")
            Layer82.RepreNum2 = ReadDataView82(0, "RepreNum2")
            Layer82.RepreOfficeName = ReadDataView82(0, "RepreOfficeName")
            Layer82.RepreMail = ReadDataView82(0, "RepreMail")
            Layer82.RepreAddress1 = ReadDataView82(0, "RepreAddress1")
            Layer82.RepreAddress2 = ReadDataView82(0, "RepreAddress2")
            Layer82.RepreTel = ReadDataView82(0, "RepreTel")
            ' The four numbered Designer groups repeat the same thirteen columns each, with
            ' suffixes 1 to 4. A group with no data in the row ends up as empty strings, not as an
            ' absent group.
            Layer82.Designer1Quolification = ReadDataView82(0, "Designer1Quolification")
            Layer82.Designer1Regist1 = ReadDataView82(0, "Designer1Regist1")
            Layer82.Designer1Num1 = ReadDataView82(0, "Designer1Num1")
            Layer82.Designer1Name = ReadDataView82(0, "Designer1Name")
            Layer82.Designer1Office = ReadDataView82(0, "Designer1Office")
            Layer82.Designer1Regist2 = ReadDataView82(0, "Designer1Regist2")
            Layer82.Designer1Num2 = ReadDataView82(0, "Designer1Num2")
            Layer82.Designer1OfficeName = ReadDataView82(0, "Designer1OfficeName")
            Layer82.Designer1Mail = ReadDataView82(0, "Designer1Mail")
            Layer82.Designer1Address1 = ReadDataView82(0, "Designer1Address1")
            Layer82.Designer1Address2 = ReadDataView82(0, "Designer1Address2")
            Layer82.Designer1Tel = ReadDataView82(0, "Designer1Tel")
            Layer82.Designer1Books = ReadDataView82(0, "Designer1Books")
            Layer82.Designer2Quolification = ReadDataView82(0, "Designer2Quolification")
            Layer82.Designer2Regist1 = ReadDataView82(0, "Designer2Regist1")
            Layer82.Designer2Num1 = ReadDataView82(0, "Designer2Num1")
            Layer82.Designer2Name = ReadDataView82(0, "Designer2Name")
            Layer82.Designer2Office = ReadDataView82(0, "Designer2Office")
            Layer82.Designer2Regist2 = ReadDataView82(0, "Designer2Regist2")
            Layer82.Designer2Num2 = ReadDataView82(0, "Designer2Num2")
            Layer82.Designer2OfficeName = ReadDataView82(0, "Designer2OfficeName")
            Layer82.Designer2Mail = ReadDataView82(0, "Designer2Mail")
            Layer82.Designer2Address1 = ReadDataView82(0, "Designer2Address1")
            Layer82.Designer2Address2 = ReadDataView82(0, "Designer2Address2")
            Layer82.Designer2Tel = ReadDataView82(0, "Designer2Tel")
            Layer82.Designer2Books = ReadDataView82(0, "Designer2Books")
            Layer82.Designer3Quolification = ReadDataView82(0, "Designer3Quolification")
            Layer82.Designer3Regist1 = ReadDataView82(0, "Designer3Regist1")
            Layer82.Designer3Num1 = ReadDataView82(0, "Designer3Num1")
            Layer82.Designer3Name = ReadDataView82(0, "Designer3Name")
            Layer82.Designer3Office = ReadDataView82(0, "Designer3Office")
            Layer82.Designer3Regist2 = ReadDataView82(0, "Designer3Regist2")
            Layer82.Designer3Num2 = ReadDataView82(0, "Designer3Num2")
            Layer82.Designer3OfficeName = ReadDataView82(0, "Designer3OfficeName")
            Layer82.Designer3Mail = ReadDataView82(0, "Designer3Mail")
            Layer82.Designer3Address1 = ReadDataView82(0, "Designer3Address1")
            Layer82.Designer3Address2 = ReadDataView82(0, "Designer3Address2")
            Layer82.Designer3Tel = ReadDataView82(0, "Designer3Tel")
            Layer82.Designer3Books = ReadDataView82(0, "Designer3Books")
            Layer82.Designer4Quolification = ReadDataView82(0, "Designer4Quolification")
            Layer82.Designer4Regist1 = ReadDataView82(0, "Designer4Regist1")
            Layer82.Designer4Num1 = ReadDataView82(0, "Designer4Num1")
            Layer82.Designer4Name = ReadDataView82(0, "Designer4Name")
            Layer82.Designer4Office = ReadDataView82(0, "Designer4Office")
            Layer82.Designer4Regist2 = ReadDataView82(0, "Designer4Regist2")
            Layer82.Designer4Num2 = ReadDataView82(0, "Designer4Num2")
            Layer82.Designer4OfficeName = ReadDataView82(0, "Designer4OfficeName")
            Layer82.Designer4Mail = ReadDataView82(0, "Designer4Mail")
            Layer82.Designer4Address1 = ReadDataView82(0, "Designer4Address1")
            Layer82.Designer4Address2 = ReadDataView82(0, "Designer4Address2")
            Layer82.Designer4Tel = ReadDataView82(0, "Designer4Tel")
            Layer82.Designer4Books = ReadDataView82(0, "Designer4Books")
        Else
            ' No row for this housing ID: every Layer82 field is reset to "" so the form does not
            ' print the previously selected record's data.
            Layer82Clear()
        End If

        ' Reuses the same filter string on the second view. Its result is judged on its own,
        ' independent of whether DataView82 matched.
        DataView82_1.RowFilter = vfilter
        'VIEW行数
        irow = DataView82_1.Count
        If irow > 0 Then
            ' Row 0 of the filtered second view fills Layer82_1 in the same way. Nulls become ""
            ' through ReadDataView82_1, and the columns follow the same four-group numbered
            ' pattern as the first block.
            Layer82_1.Super1Quolification = ReadDataView82_1(0, "Super1Quolification")
            Layer82_1.Super1Regist1 = ReadDataView82_1(0, "Super1Regist1")
            Layer82_1.Super1Num1 = ReadDataView82_1(0, "Super1Num1")
            Layer82_1.Super1Name = ReadDataView82_1(0, "Super1Name")
            Layer82_1.Super1Office = ReadDataView82_1(0, "Super1Office")
            Layer82_1.Super1Regist2 = ReadDataView82_1(0, "Super1Regist2")
            Layer82_1.Super1Num2 = ReadDataView82_1(0, "Super1Num2")
            Layer82_1.Super1OfficeName = ReadDataView82_1(0, "Super1OfficeName")
            Layer82_1.Super1Mail = ReadDataView82_1(0, "Super1Mail")
            Layer82_1.Super1Address1 = ReadDataView82_1(0, "Super1Address1")
            Layer82_1.Super1Address2 = ReadDataView82_1(0, "Super1Address2")
            Layer82_1.Super1Tel = ReadDataView82_1(0, "Super1Tel")
            Layer82_1.Super1Books = ReadDataView82_1(0, "Super1Books")
            Layer82_1.Super2Quolification = ReadDataView82_1(0, "Super2Quolification")
            Layer82_1.Super2Regist1 = ReadDataView82_1(0, "Super2Regist1")
            Layer82_1.Super2Num1 = ReadDataView82_1(0, "Super2Num1")
            Layer82_1.Super2Name = ReadDataView82_1(0, "Super2Name")
            Layer82_1.Super2Office = ReadDataView82_1(0, "Super2Office")
            Layer82_1.Super2Regist2 = ReadDataView82_1(0, "Super2Regist2")
            Layer82_1.Super2Num2 = ReadDataView82_1(0, "Super2Num2")
            Layer82_1.Super2OfficeName = ReadDataView82_1(0, "Super2OfficeName")
            Layer82_1.Super2Mail = ReadDataView82_1(0, "Super2Mail")
            Layer82_1.Super2Address1 = ReadDataView82_1(0, "Super2Address1")
            Layer82_1.Super2Address2 = ReadDataView82_1(0, "Super2Address2")
            Layer82_1.Super2Tel = ReadDataView82_1(0, "Super2Tel")
            Layer82_1.Super2Books = ReadDataView82_1(0, "Super2Books")
            Layer82_1.Super3Quolification = ReadDataView82_1(0, "Super3Quolification")
            Layer82_1.Super3Regist1 = ReadDataView82_1(0, "Super3Regist1")
            Layer82_1.Super3Num1 = ReadDataView82_1(0, "Super3Num1")
            Layer82_1.Super3Name = ReadDataView82_1(0, "Super3Name")
            Layer82_1.Super3Office = ReadDataView82_1(0, "Super3Office")
            Layer82_1.Super3Regist2 = ReadDataView82_1(0, "Super3Regist2")
            Layer82_1.Super3Num2 = ReadDataView82_1(0, "Super3Num2")
            Layer82_1.Super3OfficeName = ReadDataView82_1(0, "Super3OfficeName")
            Layer82_1.Super3Mail = ReadDataView82_1(0, "Super3Mail")
            Layer82_1.Super3Address1 = ReadDataView82_1(0, "Super3Address1")
            Layer82_1.Super3Address2 = ReadDataView82_1(0, "Super3Address2")
            Layer82_1.Super3Tel = ReadDataView82_1(0, "Super3Tel")
            Layer82_1.Super3Books = ReadDataView82_1(0, "Super3Books")
            Layer82_1.Super4Quolification = ReadDataView82_1(0, "Super4Quolification")
            Layer82_1.Super4Regist1 = ReadDataView82_1(0, "Super4Regist1")
            Layer82_1.Super4Num1 = ReadDataView82_1(0, "Super4Num1")
            Layer82_1.Super4Name = ReadDataView82_1(0, "Super4Name")
            Layer82_1.Super4Office = ReadDataView82_1(0, "Super4Office")
            Layer82_1.Super4Regist2 = ReadDataView82_1(0, "Super4Regist2")
            Layer82_1.Super4Num2 = ReadDataView82_1(0, "Super4Num2")
            Layer82_1.Super4OfficeName = ReadDataView82_1(0, "Super4OfficeName")
            Layer82_1.Super4Mail = ReadDataView82_1(0, "Super4Mail")
            Layer82_1.Super4Address1 = ReadDataView82_1(0, "Super4Address1")
            Layer82_1.Super4Address2 = ReadDataView82_1(0, "Super4Address2")
            Layer82_1.Super4Tel = ReadDataView82_1(0, "Super4Tel")
            Layer82_1.Super4Books = ReadDataView82_1(0, "Super4Books")
            ' The Const columns and Note come from the same first row as the numbered groups, so
            ' they always describe the same record.
            Layer82_1.ConstName = ReadDataView82_1(0, "ConstName")
            Layer82_1.ConstRegist = ReadDataView82_1(0, "ConstRegist")
            Layer82_1.ConstNum = ReadDataView82_1(0, "ConstNum")
            Layer82_1.ConstOfficeName = ReadDataView82_1(0, "ConstOfficeName")
            Layer82_1.ConstMail = ReadDataView82_1(0, "ConstMail")
            Layer82_1.ConstAddress1 = ReadDataView82_1(0, "ConstAddress1")
            Layer82_1.ConstAddress2 = ReadDataView82_1(0, "ConstAddress2")
            Layer82_1.ConstTel = ReadDataView82_1(0, "ConstTel")
            Layer82_1.Note = ReadDataView82_1(0, "Note")

        Else
            ' No matching row in DataView82_1: every Layer82_1 field is blanked so no earlier
            ' record's values remain.
            Layer82_1Clear()
        End If
    End Sub
    ''' <summary>
    ''' Returns the value of column itm in row rn of the filtered DataView82 as a string. rn indexes
    ''' the filtered rows, not the underlying table, so 0 means the first row that passed the
    ''' RowFilter.
    ''' </summary>
    Private Function ReadDataView82(ByVal rn As Int32, ByVal itm As String) As String
        ' The DBNull check comes first because CStr on DBNull.Value throws InvalidCastException.
        ' Null columns therefore come back as "".
        If IsDBNull(DataView82.Item(rn).Item(itm)) Then
            Return ("")
        Else
            ' Non-null values are converted with CStr, so a numeric column holding 3 comes back as
            ' "3".
            Return CStr(DataView82.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same null-to-"" read as ReadDataView82, but against DataView82_1. Callers must pass a row
    ''' index within that view's current filtered Count.
    ''' </summary>
    Private Function ReadDataView82_1(ByVal rn As Int32, ByVal itm As String) As String
        If IsDBNull(DataView82_1.Item(rn).Item(itm)) Then
            Return ("")
        Else
            Return CStr(DataView82_1.Item(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Copies the selected housing record from DataView83 into Layer83 using the same "HousingID =
    ''' " filter built from SelectIndex. Only row 0 is used. Most columns are read as strings, but
    ''' the two BuildingLayer columns are read as integers and BuildingFloorArea as a double.
    ''' </summary>
    Private Sub PushTable83()
        '対象物件をセット
        Dim vfilter As String
        ' 抽出
        vfilter = "HousingID = " & SelectIndex
        DataView83.RowFilter = vfilter
        'VIEW行数
        Dim irow As Int32 = DataView83.Count
        ' Count is read right after the filter is set, so zero means no DataView83 row exists for
        ' this housing ID.
        If irow > 0 Then
            Layer83.Address0101 = ReadDataView83(0, "Address0101")
            Layer83.Address0102 = ReadDataView83(0, "Address0102")
            Layer83.Address0201 = ReadDataView83(0, "Address0201")
            Layer83.Address0202 = ReadDataView83(0, "Address0202")
            Layer83.SiteAreaUse = ReadDataView83(0, "SiteAreaUse")
            Layer83.BuildingNumber = ReadDataView83(0, "BuildingNumber")
            Layer83.BuildingUse = ReadDataView83(0, "BuildingUse")
            Layer83.BuildingStructure1 = ReadDataView83(0, "BuildingStructure1")
            Layer83.BuildingStructure2 = ReadDataView83(0, "BuildingStructure2")
            ' The integer helper returns 0 for a null column, so a stored 0 and a missing value
            ' look the same on the layer.
            Layer83.BuildingLayer1 = ReadDataView83int(0, "BuildingLayer1")
            Layer83.BuildingLayer2 = ReadDataView83int(0, "BuildingLayer2")
            ' Floor area is read as a Double, with null mapped to 0 the same way as the integer
            ' columns.
            Layer83.BuildingFloorArea = ReadDataView83dbl(0, "BuildingFloorArea")
            Layer83.BondNumber = ReadDataView83(0, "BondNumber")
            ' The year, month and day parts of each date are separate string columns, copied as
            ' they are with no date parsing or checking.
            Layer83.BondDateYear = ReadDataView83(0, "BondDateYear")
            Layer83.BondDateMonth = ReadDataView83(0, "BondDateMonth")
            Layer83.BondDateDay = ReadDataView83(0, "BondDateDay")
            Layer83.BonderName = ReadDataView83(0, "BonderName")
            Layer83.StartDateYear = ReadDataView83(0, "StartDateYear")
            Layer83.StartDateMonth = ReadDataView83(0, "StartDateMonth")
            Layer83.StartDateDay = ReadDataView83(0, "StartDateDay")
            Layer83.CompletDateYear = ReadDataView83(0, "CompletDateYear")
            Layer83.CompletDateMonth = ReadDataView83(0, "CompletDateMonth")
            Layer83.CompletDateDay = ReadDataView83(0, "CompletDateDay")
            Layer83.ChangeKind = ReadDataView83(0, "ChangeKind")
            Layer83.ChangeOutline = ReadDataView83(0, "ChangeOutline")
            Layer83.Note = ReadDataView83(0, "Note")
        Else
            ' No row: Layer83 is reset, with its numeric fields set to 0 and the rest to "".
            Layer83Clear()
        End If
    End Sub
    ''' <summary>
    ''' String read for DataView83, with the same rules as the other string helpers: DBNull gives
    ''' "", anything else is passed through CStr.
    ''' </summary>
    Private Function ReadDataView83(ByVal rn As Int32, ByVal itm As String) As String
        If IsDBNull(DataView83.Item(rn).Item(itm)) Then
            Return ("")
        Else
            Return CStr(DataView83.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Integer read for DataView83. Null gives 0. Otherwise CInt converts the value and rounds
    ''' fractions to the nearest even number, so 2.5 becomes 2 and 3.5 becomes 4. A value that
    ''' cannot be converted raises an exception instead of falling back to 0.
    ''' </summary>
    Private Function ReadDataView83int(ByVal rn As Int32, ByVal itm As String) As Integer
        If IsDBNull(DataView83.Item(rn).Item(itm)) Then
            Return (0)
        Else
            Return CInt(DataView83.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Double read for DataView83. Null gives 0, and other values go through CDbl, so an integer
    ''' column holding 120 comes back as 120.0.
    ''' </summary>
    Private Function ReadDataView83dbl(ByVal rn As Int32, ByVal itm As String) As Double
        If IsDBNull(DataView83.Item(rn).Item(itm)) Then
            Return (0)
        Else
            Return CDbl(DataView83.Item(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Resets the six Layer81 fields to "". This file contains no push for Layer81, so nothing here
    ''' fills these fields afterwards.
    ''' </summary>
    Private Sub Layer81Clear()
        Layer81.Director = ""
        Layer81.PassesYear = ""
        Layer81.PassesMonth = ""
        Layer81.PassesDay = ""
        Layer81.NotificationName = ""
        Layer81.NotificationName2 = ""
    End Sub
    ''' <summary>
    ''' Blanks every field that PushTable82 sets on Layer82. Adding a column to the push needs a
    ''' matching line here, or that field keeps the last record's value when a later selection has
    ''' no row.
    ''' </summary>
    Private Sub Layer82Clear()
        Layer82.OwnerKana = ""
        Layer82.OwnerName = ""
        Layer82.OwnerMail = ""
        Layer82.OwnerAddress1 = ""
        Layer82.OwnerAddress2 = ""
        Layer82.OwnerTel = ""
        Layer82.RepreQuolification = ""
        Layer82.RepreRegist1 = ""
        Layer82.RepreNum1 = ""
        Layer82.RepreName = ""
        Layer82.RepreOffice = ""
        Layer82.RepreRegist2 = ""
        Layer82.RepreNum2 = ""
        Layer82.RepreOfficeName = ""
        Layer82.RepreMail = ""
        Layer82.RepreAddress1 = ""
        Layer82.RepreAddress2 = ""
        Layer82.RepreTel = ""
        Layer82.Designer1Quolification = ""
        Layer82.Designer1Regist1 = ""
        Layer82.Designer1Num1 = ""
        Layer82.Designer1Name = ""
        Layer82.Designer1Office = ""
        Layer82.Designer1Regist2 = ""
        Layer82.Designer1Num2 = ""
        Layer82.Designer1OfficeName = ""
        Layer82.Designer1Mail = ""
        Layer82.Designer1Address1 = ""
        Layer82.Designer1Address2 = ""
        Layer82.Designer1Tel = ""
        Layer82.Designer1Books = ""
        Layer82.Designer2Quolification = ""
        Layer82.Designer2Regist1 = ""
        Layer82.Designer2Num1 = ""
        Layer82.Designer2Name = ""
        Layer82.Designer2Office = ""
        Layer82.Designer2Regist2 = ""
        Layer82.Designer2Num2 = ""
        Layer82.Designer2OfficeName = ""
        Layer82.Designer2Mail = ""
        Layer82.Designer2Address1 = ""
        Layer82.Designer2Address2 = ""
        Layer82.Designer2Tel = ""
        Layer82.Designer2Books = ""
        Layer82.Designer3Quolification = ""
        Layer82.Designer3Regist1 = ""
        Layer82.Designer3Num1 = ""
        Layer82.Designer3Name = ""
        Layer82.Designer3Office = ""
        Layer82.Designer3Regist2 = ""
        Layer82.Designer3Num2 = ""
        Layer82.Designer3OfficeName = ""
        Layer82.Designer3Mail = ""
        Layer82.Designer3Address1 = ""
        Layer82.Designer3Address2 = ""
        Layer82.Designer3Tel = ""
        Layer82.Designer3Books = ""
        Layer82.Designer4Quolification = ""
        Layer82.Designer4Regist1 = ""
        Layer82.Designer4Num1 = ""
        Layer82.Designer4Name = ""
        Layer82.Designer4Office = ""
        Layer82.Designer4Regist2 = ""
        Layer82.Designer4Num2 = ""
        Layer82.Designer4OfficeName = ""
        Layer82.Designer4Mail = ""
        Layer82.Designer4Address1 = ""
        Layer82.Designer4Address2 = ""
        Layer82.Designer4Tel = ""
        Layer82.Designer4Books = ""
    End Sub
    ''' <summary>
    ''' Blanks every Layer82_1 field that PushTable82 sets from DataView82_1, including the Const
    ''' fields and Note. Keep it in step with that block.
    ''' </summary>
    Private Sub Layer82_1Clear()
        Layer82_1.Super1Quolification = ""
        Layer82_1.Super1Regist1 = ""
        Layer82_1.Super1Num1 = ""
        Layer82_1.Super1Name = ""
        Layer82_1.Super1Office = ""
        Layer82_1.Super1Regist2 = ""
        Layer82_1.Super1Num2 = ""
        Layer82_1.Super1OfficeName = ""
        Layer82_1.Super1Mail = ""
        Layer82_1.Super1Address1 = ""
        Layer82_1.Super1Address2 = ""
        Layer82_1.Super1Tel = ""
        Layer82_1.Super1Books = ""
        Layer82_1.Super2Quolification = ""
        Layer82_1.Super2Regist1 = ""
        Layer82_1.Super2Num1 = ""
        Layer82_1.Super2Name = ""
        Layer82_1.Super2Office = ""
        Layer82_1.Super2Regist2 = ""
        Layer82_1.Super2Num2 = ""
        Layer82_1.Super2OfficeName = ""
        Layer82_1.Super2Mail = ""
        Layer82_1.Super2Address1 = ""
        Layer82_1.Super2Address2 = ""
        Layer82_1.Super2Tel = ""
        Layer82_1.Super2Books = ""
        Layer82_1.Super3Quolification = ""
        Layer82_1.Super3Regist1 = ""
        Layer82_1.Super3Num1 = ""
        Layer82_1.Super3Name = ""
        Layer82_1.Super3Office = ""
        Layer82_1.Super3Regist2 = ""
        Layer82_1.Super3Num2 = ""
        Layer82_1.Super3OfficeName = ""
        Layer82_1.Super3Mail = ""
        Layer82_1.Super3Address1 = ""
        Layer82_1.Super3Address2 = ""
        Layer82_1.Super3Tel = ""
        Layer82_1.Super3Books = ""
        Layer82_1.Super4Quolification = ""
        Layer82_1.Super4Regist1 = ""
        Layer82_1.Super4Num1 = ""
        Layer82_1.Super4Name = ""
        Layer82_1.Super4Office = ""
        Layer82_1.Super4Regist2 = ""
        Layer82_1.Super4Num2 = ""
        Layer82_1.Super4OfficeName = ""
        Layer82_1.Super4Mail = ""
        Layer82_1.Super4Address1 = ""
        Layer82_1.Super4Address2 = ""
        Layer82_1.Super4Tel = ""
        Layer82_1.Super4Books = ""
        Layer82_1.ConstName = ""
        Layer82_1.ConstRegist = ""
        Layer82_1.ConstNum = ""
        Layer82_1.ConstOfficeName = ""
        Layer82_1.ConstMail = ""
        Layer82_1.ConstAddress1 = ""
        Layer82_1.ConstAddress2 = ""
        Layer82_1.ConstTel = ""
        Layer82_1.Note = ""
    End Sub
    ''' <summary>
    ''' Resets Layer83 to match what the read helpers return for nulls, so a cleared layer looks
    ''' like a record whose columns are all null.
    ''' </summary>
    Private Sub Layer83Clear()
        Layer83.Address0101 = ""
        Layer83.Address0102 = ""
        Layer83.Address0201 = ""
        Layer83.Address0202 = ""
        Layer83.SiteAreaUse = ""
        Layer83.BuildingNumber = ""
        Layer83.BuildingUse = ""
        Layer83.BuildingStructure1 = ""
        Layer83.BuildingStructure2 = ""
        ' The two BuildingLayer fields and the floor area are numeric, so they are cleared to 0
        ' instead of "".
        Layer83.BuildingLayer1 = 0
        Layer83.BuildingLayer2 = 0
        Layer83.BuildingFloorArea = 0
        Layer83.BondNumber = ""
        Layer83.BondDateYear = ""
        Layer83.BondDateMonth = ""
        Layer83.BondDateDay = ""
        Layer83.BonderName = ""
        Layer83.StartDateYear = ""
        Layer83.StartDateMonth = ""
        Layer83.StartDateDay = ""
        Layer83.CompletDateYear = ""
        Layer83.CompletDateMonth = ""
        Layer83.CompletDateDay = ""
        Layer83.ChangeKind = ""
        Layer83.ChangeOutline = ""
        Layer83.Note = ""
    End Sub
    ''' <summary>
    ''' Makes menu item n the only checked one out of MenuItem1 to MenuItem7.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        ' All seven items are unchecked first, so the previous choice never stays checked next to
        ' the new one.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False
        ' Only n from 1 to 7 checks an item. For example n = 3 leaves just MenuItem3 checked,
        ' while n = 0 or n = 8 matches no Case and leaves all seven unchecked.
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


#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The seven menu item fields that SetMenuItem checks and unchecks. WithEvents lets methods
    ''' with Handles clauses attach to their events.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
#End Region

End Class
