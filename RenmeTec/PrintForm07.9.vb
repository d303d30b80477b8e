' Loads the saved records for one housing ID and building item into the print form's layer objects
' and a supervision status grid, ready for printing. Each PushTable routine builds the same filter
' string from SelectIndex and BuildingItem and applies it to its group of DataViews. It then
' copies the columns of the first matching row into Layer32, Layer32_1, Layer32_2, Layer33,
' Layer34_2 or SuperSitu, through small per-view read helpers that turn database nulls into an
' empty string or zero. When a view has no matching row, the matching clear routine is called
' instead of copying. The filter is set on shared DataView fields, so each view keeps the last
' filter applied until a PushTable routine runs again. Option Strict Off is what lets the helpers
' return a column's Object value as String, Integer or Double without an explicit cast.
Option Strict Off
Option Explicit On
Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DataView32, DataView32_1 and DataView32_2 are filtered with the same expression in
    ''' PushTable32, in that order, and each supplies a different set of columns for the same
    ''' housing ID and item.
    ''' </summary>
    Friend WithEvents DataView32 As System.Data.DataView
    Friend WithEvents DataView32_1 As System.Data.DataView
    Friend WithEvents DataView32_2 As System.Data.DataView
    ''' <summary>
    ''' PushTable33 filters this single view and reads text, integer and floating-point columns from
    ''' it through its three helpers.
    ''' </summary>
    Friend WithEvents DataView33 As System.Data.DataView
    ''' <summary>
    ''' DataView34, DataView34_1 and DataView34_2 each fill three consecutive rows of SuperSitu:
    ''' rows 0 to 2, 3 to 5 and 6 to 8 respectively.
    ''' </summary>
    Friend WithEvents DataView34 As System.Data.DataView
    Friend WithEvents DataView34_1 As System.Data.DataView
    Friend WithEvents DataView34_2 As System.Data.DataView

    ''' <summary>
    ''' Supervision status grid indexed (stage row, column), 9 by 6: PushTable34 writes indexes up
    ''' to (8, 5).
    ''' </summary>
    Dim SuperSitu(8, 5) As String

    ''' <summary>
    ''' Fills the three Layer32 objects from their three views, one view at a time, using the first
    ''' matching row of each. The filter is built by plain concatenation with no quotes. For
    ''' example, SelectIndex 12 and BuildingItem 3 give "HousingID = 12 And Item = 3", so both
    ''' values must format as numbers the filter expression can parse.
    ''' </summary>
    Private Sub PushTable32()
        '	建築士 2-1-2
        Dim tmpFilter As String = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
        ' Setting RowFilter rebuilds the view's row set immediately, so Count on the next line
        ' already counts only the rows for this housing ID and item.
        DataView32.RowFilter = tmpFilter

        ' Only row 0 is ever read. Any further matching rows are ignored, and with no match at all
        ' Layer32Clear is called and no column is read.
        Dim RecordCountA As Integer = DataView32.Count
        If RecordCountA > 0 Then
            'レイヤ32
            Layer32.OwnerKana = ReadDataView32(0, "OwnerKana")
            Layer32.OwnerName = ReadDataView32(0, "OwnerName")
            Layer32.OwnerMail = ReadDataView32(0, "OwnerMail")
            Layer32.OwnerAddress1 = ReadDataView32(0, "OwnerAddress1")
            Layer32.OwnerAddress2 = ReadDataView32(0, "OwnerAddress2")
            Layer32.OwnerTel = ReadDataView32(0, "OwnerTel")
            Layer32.RepreQuolification = ReadDataView32(0, "RepreQuolification")
            Layer32.RepreRegist1 = ReadDataView32(0, "RepreRegist1")
            Layer32.RepreNum1 = ReadDataView32(0, "RepreNum1")
            Layer32.RepreName = ReadDataView32(0, "RepreName")
            Layer32.RepreOffice = ReadDataView32(0, "RepreOffice")
            Layer32.RepreRegist2 = ReadDataView32(0, "RepreRegist2")
            Layer32.RepreNum2 = ReadDataView32(0, "RepreNum2")
            Layer32.RepreOfficeName = ReadDataView32(0, "RepreOfficeName")
            Layer32.RepreMail = ReadDataView32(0, "RepreMail")
            Layer32.RepreAddress1 = ReadDataView32(0, "RepreAddress1")
            Layer32.RepreAddress2 = ReadDataView32(0, "RepreAddress2")
            Layer32.RepreTel = ReadDataView32(0, "RepreTel")
            Layer32.Designer1Quolification = ReadDataView32(0, "Designer1Quolification")
            Layer32.Designer1Regist1 = ReadDataView32(0, "Designer1Regist1")
            Layer32.Designer1Num1 = ReadDataView32(0, "Designer1Num1")
            Layer32.Designer1Name = ReadDataView32(0, "Designer1Name")
            Layer32.Designer1Office = ReadDataView32(0, "Designer1Office")
            Layer32.Designer1Regist2 = ReadDataView32(0, "Designer1Regist2")
            Layer32.Designer1Num2 = ReadDataView32(0, "Designer1Num2")
            Layer32.Designer1OfficeName = ReadDataView32(0, "Designer1OfficeName")
            Layer32.Designer1Mail = ReadDataView32(0, "Designer1Mail")
            Layer32.Designer1Address1 = ReadDataView32(0, "Designer1Address1")
            Layer32.Designer1Address2 = ReadDataView32(0, "Designer1Address2")
            Layer32.Designer1Tel = ReadDataView32(0, "Designer1Tel")
            ' The Books field of each designer block is read the same way as the other text
            ' columns; a null gives "" and no value is checked.
            Layer32.Designer1Books = ReadDataView32(0, "Designer1Books")
            Layer32.Designer2Quolification = ReadDataView32(0, "Designer2Quolification")
            Layer32.Designer2Regist1 = ReadDataView32(0, "Designer2Regist1")
            Layer32.Designer2Num1 = ReadDataView32(0, "Designer2Num1")
            Layer32.Designer2Name = ReadDataView32(0, "Designer2Name")
            Layer32.Designer2Office = ReadDataView32(0, "Designer2Office")
            Layer32.Designer2Regist2 = ReadDataView32(0, "Designer2Regist2")
            Layer32.Designer2Num2 = ReadDataView32(0, "Designer2Num2")
            Layer32.Designer2OfficeName = ReadDataView32(0, "Designer2OfficeName")
            Layer32.Designer2Mail = ReadDataView32(0, "Designer2Mail")
            Layer32.Designer2Address1 = ReadDataView32(0, "Designer2Address1")
            Layer32.Designer2Address2 = ReadDataView32(0, "Designer2Address2")
            Layer32.Designer2Tel = ReadDataView32(0, "Designer2Tel")
            Layer32.Designer2Books = ReadDataView32(0, "Designer2Books")
            Layer32.Designer3Quolification = ReadDataView32(0, "Designer3Quolification")
            Layer32.Designer3Regist1 = ReadDataView32(0, "Designer3Regist1")
            Layer32.Designer3Num1 = ReadDataView32(0, "Designer3Num1")
            Layer32.Designer3Name = ReadDataView32(0, "Designer3Name")
            Layer32.Designer3Office = ReadDataView32(0, "Designer3Office")
            Layer32.Designer3Regist2 = ReadDataView32(0, "Designer3Regist2")
            Layer32.Designer3Num2 = ReadDataView32(0, "Designer3Num2")
            Layer32.Designer3OfficeName = ReadDataView32(0, "Designer3OfficeName")
            Layer32.Designer3Mail = ReadDataView32(0, "Designer3Mail")
            Layer32.Designer3Address1 = ReadDataView32(0, "Designer3Address1")
            Layer32.Designer3Address2 = ReadDataView32(0, "Designer3Address2")
            Layer32.Designer3Tel = ReadDataView32(0, "Designer3Tel")
            Layer32.Designer3Books = ReadDataView32(0, "Designer3Books")
            Layer32.Designer4Quolification = ReadDataView32(0, "Designer4Quolification")
            Layer32.Designer4Regist1 = ReadDataView32(0, "Designer4Regist1")
            Layer32.Designer4Num1 = ReadDataView32(0, "Designer4Num1")
            Layer32.Designer4Name = ReadDataView32(0, "Designer4Name")
            Layer32.Designer4Office = ReadDataView32(0, "Designer4Office")
            Layer32.Designer4Regist2 = ReadDataView32(0, "Designer4Regist2")
            Layer32.Designer4Num2 = ReadDataView32(0, "Designer4Num2")
            Layer32.Designer4OfficeName = ReadDataView32(0, "Designer4OfficeName")
            Layer32.Designer4Mail = ReadDataView32(0, "Designer4Mail")
            Layer32.Designer4Address1 = ReadDataView32(0, "Designer4Address1")
            Layer32.Designer4Address2 = ReadDataView32(0, "Designer4Address2")
            Layer32.Designer4Tel = ReadDataView32(0, "Designer4Tel")
            Layer32.Designer4Books = ReadDataView32(0, "Designer4Books")
        Else
            ' An empty view leads only to Layer32Clear. DataView32_1 and DataView32_2 are still
            ' filtered and read below, so one missing row does not stop the other layers from
            ' loading.
            Layer32Clear()
        End If

        ' The same filter string is reused so this view selects the same housing ID and item.
        ' RecordCountA is simply overwritten with this view's count.
        DataView32_1.RowFilter = tmpFilter

        RecordCountA = DataView32_1.Count
        If RecordCountA > 0 Then
            'レイヤ32_1
            Layer32_1.Super1Quolification = ReadDataView32_1(0, "Super1Quolification")
            Layer32_1.Super1Regist1 = ReadDataView32_1(0, "Super1Regist1")
            Layer32_1.Super1Num1 = ReadDataView32_1(0, "Super1Num1")
            Layer32_1.Super1Name = ReadDataView32_1(0, "Super1Name")
            Layer32_1.Super1Office = ReadDataView32_1(0, "Super1Office")
            Layer32_1.Super1Regist2 = ReadDataView32_1(0, "Super1Regist2")
            Layer32_1.Super1Num2 = ReadDataView32_1(0, "Super1Num2")
            Layer32_1.Super1OfficeName = ReadDataView32_1(0, "Super1OfficeName")
            Layer32_1.Super1Mail = ReadDataView32_1(0, "Super1Mail")
            Layer32_1.Super1Address1 = ReadDataView32_1(0, "Super1Address1")
            Layer32_1.Super1Address2 = ReadDataView32_1(0, "Super1Address2")
            Layer32_1.Super1Tel = ReadDataView32_1(0, "Super1Tel")
            Layer32_1.Super1Books = ReadDataView32_1(0, "Super1Books")
            Layer32_1.Super2Quolification = ReadDataView32_1(0, "Super2Quolification")
            Layer32_1.Super2Regist1 = ReadDataView32_1(0, "Super2Regist1")
            Layer32_1.Super2Num1 = ReadDataView32_1(0, "Super2Num1")
            Layer32_1.Super2Name = ReadDataView32_1(0, "Super2Name")
            Layer32_1.Super2Office = ReadDataView32_1(0, "Super2Office")
            Layer32_1.Super2Regist2 = ReadDataView32_1(0, "Super2Regist2")
            Layer32_1.Super2Num2 = ReadDataView32_1(0, "Super2Num2")
            Layer32_1.Super2OfficeName = ReadDataView32_1(0, "Super2OfficeName")
            Layer32_1.Super2Mail = ReadDataView32_1(0, "Super2Mail")
            Layer32_1.Super2Address1 = ReadDataView32_1(0, "Super2Address1")
            Layer32_1.Super2Address2 = ReadDataView32_1(0, "Super2Address2")
            Layer32_1.Super2Tel = ReadDataView32_1(0, "Super2Tel")
            Layer32_1.Super2Books = ReadDataView32_1(0, "Super2Books")
            Layer32_1.Super3Quolification = ReadDataView32_1(0, "Super3Quolification")
            Layer32_1.Super3Regist1 = ReadDataView32_1(0, "Super3Regist1")
            Layer32_1.Super3Num1 = ReadDataView32_1(0, "Super3Num1")
            Layer32_1.Super3Name = ReadDataView32_1(0, "Super3Name")
            Layer32_1.Super3Office = ReadDataView32_1(0, "Super3Office")
            Layer32_1.Super3Regist2 = ReadDataView32_1(0, "Super3Regist2")
            Layer32_1.Super3Num2 = ReadDataView32_1(0, "Super3Num2")
            Layer32_1.Super3OfficeName = ReadDataView32_1(0, "Super3OfficeName")
            Layer32_1.Super3Mail = ReadDataView32_1(0, "Super3Mail")
            Layer32_1.Super3Address1 = ReadDataView32_1(0, "Super3Address1")
            Layer32_1.Super3Address2 = ReadDataView32_1(0, "Super3Address2")
            Layer32_1.Super3Tel = ReadDataView32_1(0, "Super3Tel")
            Layer32_1.Super3Books = ReadDataView32_1(0, "Super3Books")
            Layer32_1.Super4Quolification = ReadDataView32_1(0, "Super4Quolification")
            Layer32_1.Super4Regist1 = ReadDataView32_1(0, "Super4Regist1")
            Layer32_1.Super4Num1 = ReadDataView32_1(0, "Super4Num1")
            Layer32_1.Super4Name = ReadDataView32_1(0, "Super4Name")
            Layer32_1.Super4Office = ReadDataView32_1(0, "Super4Office")
            Layer32_1.Super4Regist2 = ReadDataView32_1(0, "Super4Regist2")
            Layer32_1.Super4Num2 = ReadDataView32_1(0, "Super4Num2")
            Layer32_1.Super4OfficeName = ReadDataView32_1(0, "Super4OfficeName")
            Layer32_1.Super4Mail = ReadDataView32_1(0, "Super4Mail")
            Layer32_1.Super4Address1 = ReadDataView32_1(0, "Super4Address1")
            Layer32_1.Super4Address2 = ReadDataView32_1(0, "Super4Address2")
            Layer32_1.Super4Tel = ReadDataView32_1(0, "Super4Tel")
            Layer32_1.Super4Books = ReadDataView32_1(0, "Super4Books")
            ' Equipment block 1 has its own Num column and no Quolification, Regist or Office
            ' columns, unlike the supervisor blocks above it.
            Layer32_1.Equip1Name = ReadDataView32_1(0, "Equip1Name")
            Layer32_1.Equip1OfficeName = ReadDataView32_1(0, "Equip1OfficeName")
            Layer32_1.Equip1Mail = ReadDataView32_1(0, "Equip1Mail")
            Layer32_1.Equip1Address1 = ReadDataView32_1(0, "Equip1Address1")
            Layer32_1.Equip1Address2 = ReadDataView32_1(0, "Equip1Address2")
            Layer32_1.Equip1Tel = ReadDataView32_1(0, "Equip1Tel")
            Layer32_1.Equip1Num = ReadDataView32_1(0, "Equip1Num")
            Layer32_1.Equip1Books = ReadDataView32_1(0, "Equip1Books")
        Else
            Layer32_1Clear()
        End If

        ' The third view of the group is filtered with the same string. Its row is looked up
        ' separately, so it may be present even when the first two views had no match, and the
        ' reverse.
        DataView32_2.RowFilter = tmpFilter

        RecordCountA = DataView32_2.Count
        If RecordCountA > 0 Then
            'レイヤ32_2
            Layer32_2.Equip2Name = ReadDataView32_2(0, "Equip2Name")
            Layer32_2.Equip2OfficeName = ReadDataView32_2(0, "Equip2OfficeName")
            Layer32_2.Equip2Mail = ReadDataView32_2(0, "Equip2Mail")
            Layer32_2.Equip2Address1 = ReadDataView32_2(0, "Equip2Address1")
            Layer32_2.Equip2Address2 = ReadDataView32_2(0, "Equip2Address2")
            Layer32_2.Equip2Tel = ReadDataView32_2(0, "Equip2Tel")
            Layer32_2.Equip2Num = ReadDataView32_2(0, "Equip2Num")
            Layer32_2.Equip2Books = ReadDataView32_2(0, "Equip2Books")
            Layer32_2.Equip3Name = ReadDataView32_2(0, "Equip3Name")
            Layer32_2.Equip3OfficeName = ReadDataView32_2(0, "Equip3OfficeName")
            Layer32_2.Equip3Mail = ReadDataView32_2(0, "Equip3Mail")
            Layer32_2.Equip3Address1 = ReadDataView32_2(0, "Equip3Address1")
            Layer32_2.Equip3Address2 = ReadDataView32_2(0, "Equip3Address2")
            Layer32_2.Equip3Tel = ReadDataView32_2(0, "Equip3Tel")
            Layer32_2.Equip3Num = ReadDataView32_2(0, "Equip3Num")
            Layer32_2.Equip3Books = ReadDataView32_2(0, "Equip3Books")
            Layer32_2.Equip4Name = ReadDataView32_2(0, "Equip4Name")
            Layer32_2.Equip4OfficeName = ReadDataView32_2(0, "Equip4OfficeName")
            Layer32_2.Equip4Mail = ReadDataView32_2(0, "Equip4Mail")
            Layer32_2.Equip4Address1 = ReadDataView32_2(0, "Equip4Address1")
            Layer32_2.Equip4Address2 = ReadDataView32_2(0, "Equip4Address2")
            Layer32_2.Equip4Tel = ReadDataView32_2(0, "Equip4Tel")
            Layer32_2.Equip4Num = ReadDataView32_2(0, "Equip4Num")
            Layer32_2.Equip4Books = ReadDataView32_2(0, "Equip4Books")
            ' The construction block has a single Regist and Num pair, unlike the designer and
            ' supervisor blocks, which each have two.
            Layer32_2.ConstName = ReadDataView32_2(0, "ConstName")
            Layer32_2.ConstRegist = ReadDataView32_2(0, "ConstRegist")
            Layer32_2.ConstNum = ReadDataView32_2(0, "ConstNum")
            Layer32_2.ConstOfficeName = ReadDataView32_2(0, "ConstOfficeName")
            Layer32_2.ConstMail = ReadDataView32_2(0, "ConstMail")
            Layer32_2.ConstAddress1 = ReadDataView32_2(0, "ConstAddress1")
            Layer32_2.ConstAddress2 = ReadDataView32_2(0, "ConstAddress2")
            Layer32_2.ConstTel = ReadDataView32_2(0, "ConstTel")
            Layer32_2.Note = ReadDataView32_2(0, "Note")
        Else
            ' Layer32_2Clear is called when this view has no row for the current filter.
            Layer32_2Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns the named column of row rn in DataView32 as text: DBNull gives "", and any other
    ''' value is converted implicitly, so a stored number 5 comes back as "5". rn must be below
    ''' DataView32.Count; callers pass only 0, after checking the count.
    ''' </summary>
    Private Function ReadDataView32(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView32.Item(rn).Item(itm)) Then
            ReadDataView32 = ""
        Else
            ReadDataView32 = DataView32.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Same null-to-empty rule as ReadDataView32, but reads DataView32_1, so it sees that view's
    ''' current filter.
    ''' </summary>
    Private Function ReadDataView32_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView32_1.Item(rn).Item(itm)) Then
            ReadDataView32_1 = ""
        Else
            ReadDataView32_1 = DataView32_1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Same null-to-empty rule, reading DataView32_2. The three helpers differ only in which view
    ''' they index.
    ''' </summary>
    Private Function ReadDataView32_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView32_2.Item(rn).Item(itm)) Then
            ReadDataView32_2 = ""
        Else
            ReadDataView32_2 = DataView32_2.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Fills Layer33 from the first matching row of DataView33, with the same concatenated housing
    ''' ID and item filter as PushTable32. Text columns go through ReadDataView33. ConstClass and
    ''' FloorArea go through the integer and double helpers, so their nulls become 0 rather than "".
    ''' </summary>
    Private Sub PushTable33()
        '	確認申請・届 2-1-3
        Dim tmpFilter As String = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
        ' The filter stays on DataView33 after this routine returns, so any later read of the view
        ' sees only this housing ID and item.
        DataView33.RowFilter = tmpFilter

        Dim RecordCountA As Integer = DataView33.Count
        If RecordCountA > 0 Then
            'レイヤ33
            Layer33.Address0101 = ReadDataView33(0, "Address0101")
            Layer33.Address0102 = ReadDataView33(0, "Address0102")
            Layer33.Address0201 = ReadDataView33(0, "Address0201")
            Layer33.Address0202 = ReadDataView33(0, "Address0202")
            Layer33.CheckExistenceNum1 = ReadDataView33(0, "CheckExistenceNum1")
            ' ConstClass is read as Integer. A null and a stored 0 both arrive as 0, so Layer33
            ' cannot tell them apart.
            Layer33.ConstClass = ReadDataView33int(0, "ConstClass")
            Layer33.CheckExistenceNum2 = ReadDataView33(0, "CheckExistenceNum2")
            Layer33.BondNumber = ReadDataView33(0, "BondNumber")
            ' Each date is kept as separate year, month and day text columns and copied as-is. No
            ' check is made that they form a valid date, and a null part becomes "".
            Layer33.BondDateYear = ReadDataView33(0, "BondDateYear")
            Layer33.BondDateMonth = ReadDataView33(0, "BondDateMonth")
            Layer33.BondDateDay = ReadDataView33(0, "BondDateDay")
            Layer33.BonderName = ReadDataView33(0, "BonderName")
            Layer33.StartDateYear = ReadDataView33(0, "StartDateYear")
            Layer33.StartDateMonth = ReadDataView33(0, "StartDateMonth")
            Layer33.StartDateDay = ReadDataView33(0, "StartDateDay")
            Layer33.CompletDateYear = ReadDataView33(0, "CompletDateYear")
            Layer33.CompletDateMonth = ReadDataView33(0, "CompletDateMonth")
            Layer33.CompletDateDay = ReadDataView33(0, "CompletDateDay")
            Layer33.SpecProcessName = ReadDataView33(0, "SpecProcessName")
            Layer33.SpecProcessYear = ReadDataView33(0, "SpecProcessYear")
            Layer33.SpecProcessMonth = ReadDataView33(0, "SpecProcessMonth")
            Layer33.SpecProcessDay = ReadDataView33(0, "SpecProcessDay")
            ' FloorArea is read as Double. A null area arrives as 0 rather than an empty value.
            Layer33.FloorArea = ReadDataView33dbl(0, "FloorArea")
            Layer33.Inspec01Num1 = ReadDataView33(0, "Inspec01Num1")
            Layer33.Inspec01Num2 = ReadDataView33(0, "Inspec01Num2")
            Layer33.Inspec01Name1 = ReadDataView33(0, "Inspec01Name1")
            Layer33.Inspec01Name2 = ReadDataView33(0, "Inspec01Name2")
            Layer33.Inspec01Bonder1 = ReadDataView33(0, "Inspec01Bonder1")
            Layer33.Inspec01Bonder2 = ReadDataView33(0, "Inspec01Bonder2")
            Layer33.Inspec01BondNum1 = ReadDataView33(0, "Inspec01BondNum1")
            Layer33.Inspec01BondNum2 = ReadDataView33(0, "Inspec01BondNum2")
            Layer33.Inspec01Year1 = ReadDataView33(0, "Inspec01Year1")
            Layer33.Inspec01Month1 = ReadDataView33(0, "Inspec01Month1")
            Layer33.Inspec01Day1 = ReadDataView33(0, "Inspec01Day1")
            Layer33.Inspec01Year2 = ReadDataView33(0, "Inspec01Year2")
            Layer33.Inspec01Month2 = ReadDataView33(0, "Inspec01Month2")
            Layer33.Inspec01Day2 = ReadDataView33(0, "Inspec01Day2")
            Layer33.Inspec02Num1 = ReadDataView33(0, "Inspec02Num1")
            Layer33.Inspec02Num2 = ReadDataView33(0, "Inspec02Num2")
            Layer33.Inspec02Name1 = ReadDataView33(0, "Inspec02Name1")
            Layer33.Inspec02Name2 = ReadDataView33(0, "Inspec02Name2")
            Layer33.Inspec02Year1 = ReadDataView33(0, "Inspec02Year1")
            Layer33.Inspec02Month1 = ReadDataView33(0, "Inspec02Month1")
            Layer33.Inspec02Day1 = ReadDataView33(0, "Inspec02Day1")
            Layer33.Inspec02Year2 = ReadDataView33(0, "Inspec02Year2")
            Layer33.Inspec02Month2 = ReadDataView33(0, "Inspec02Month2")
            Layer33.Inspec02Day2 = ReadDataView33(0, "Inspec02Day2")
            Layer33.ChangeKind = ReadDataView33(0, "ChangeKind")
            Layer33.ChangeOutline = ReadDataView33(0, "ChangeOutline")
            Layer33.Note = ReadDataView33(0, "Note")
        Else
            ' Layer33Clear is called in place of copying when no row matches.
            Layer33Clear()
        End If
    End Sub

    ''' <summary>
    ''' Text reader for DataView33: DBNull gives "", anything else is converted implicitly to
    ''' String.
    ''' </summary>
    Private Function ReadDataView33(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView33.Item(rn).Item(itm)) Then
            ReadDataView33 = ""
        Else
            ReadDataView33 = DataView33.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Integer reader for DataView33: DBNull gives 0. Any other value is converted implicitly, so
    ''' non-numeric text throws InvalidCastException. A fractional value is rounded half to even, so
    ''' 2.5 gives 2 and 3.5 gives 4.
    ''' </summary>
    Private Function ReadDataView33int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView33.Item(rn).Item(itm)) Then
            ReadDataView33int = 0
        Else
            ReadDataView33int = DataView33.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Double reader for DataView33: DBNull gives 0. Otherwise the value is converted implicitly,
    ''' and text that cannot be read as a number throws.
    ''' </summary>
    Private Function ReadDataView33dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView33.Item(rn).Item(itm)) Then
            ReadDataView33dbl = 0
        Else
            ReadDataView33dbl = DataView33.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Fills the 9 by 6 SuperSitu grid from three views and reads Layer34_2.Note from the last one.
    ''' Column SituationRRCC lands in SuperSitu(RR-1, CC-1): for example, Situation0503 goes to
    ''' SuperSitu(4, 2) and Situation0906 to SuperSitu(8, 5).
    ''' </summary>
    Private Sub PushTable34()
        '	着手時要件 2-1-4
        Dim tmpFilter As String = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
        ' Uses the same unquoted filter form as PushTable32 and PushTable33, so all the views
        ' point at one housing ID and item.
        DataView34.RowFilter = tmpFilter

        Dim RecordCountA As Integer = DataView34.Count
        If RecordCountA > 0 Then
            'レイヤ106
            SuperSitu(0, 0) = ReadDataView34(0, "Situation0101")
            SuperSitu(0, 1) = ReadDataView34(0, "Situation0102")
            SuperSitu(0, 2) = ReadDataView34(0, "Situation0103")
            SuperSitu(0, 3) = ReadDataView34(0, "Situation0104")
            SuperSitu(0, 4) = ReadDataView34(0, "Situation0105")
            SuperSitu(0, 5) = ReadDataView34(0, "Situation0106")
            SuperSitu(1, 0) = ReadDataView34(0, "Situation0201")
            SuperSitu(1, 1) = ReadDataView34(0, "Situation0202")
            SuperSitu(1, 2) = ReadDataView34(0, "Situation0203")
            SuperSitu(1, 3) = ReadDataView34(0, "Situation0204")
            SuperSitu(1, 4) = ReadDataView34(0, "Situation0205")
            SuperSitu(1, 5) = ReadDataView34(0, "Situation0206")
            SuperSitu(2, 0) = ReadDataView34(0, "Situation0301")
            SuperSitu(2, 1) = ReadDataView34(0, "Situation0302")
            SuperSitu(2, 2) = ReadDataView34(0, "Situation0303")
            SuperSitu(2, 3) = ReadDataView34(0, "Situation0304")
            SuperSitu(2, 4) = ReadDataView34(0, "Situation0305")
            SuperSitu(2, 5) = ReadDataView34(0, "Situation0306")
        Else
            ' With no matching row, SuperSitu rows 0 to 2 receive no assignment in this routine;
            ' only Layer34Clear is called.
            Layer34Clear()
        End If

        ' The second view continues the grid at row 3. Its filter and count are independent of
        ' DataView34's result.
        DataView34_1.RowFilter = tmpFilter

        RecordCountA = DataView34_1.Count
        If RecordCountA > 0 Then
            'レイヤ106_1
            SuperSitu(3, 0) = ReadDataView34_1(0, "Situation0401")
            SuperSitu(3, 1) = ReadDataView34_1(0, "Situation0402")
            SuperSitu(3, 2) = ReadDataView34_1(0, "Situation0403")
            SuperSitu(3, 3) = ReadDataView34_1(0, "Situation0404")
            SuperSitu(3, 4) = ReadDataView34_1(0, "Situation0405")
            SuperSitu(3, 5) = ReadDataView34_1(0, "Situation0406")
            SuperSitu(4, 0) = ReadDataView34_1(0, "Situation0501")
            SuperSitu(4, 1) = ReadDataView34_1(0, "Situation0502")
            SuperSitu(4, 2) = ReadDataView34_1(0, "Situation0503")
            SuperSitu(4, 3) = ReadDataView34_1(0, "Situation0504")
            SuperSitu(4, 4) = ReadDataView34_1(0, "Situation0505")
            SuperSitu(4, 5) = ReadDataView34_1(0, "Situation0506")
            SuperSitu(5, 0) = ReadDataView34_1(0, "Situation0601")
            SuperSitu(5, 1) = ReadDataView34_1(0, "Situation0602")
            SuperSitu(5, 2) = ReadDataView34_1(0, "Situation0603")
            SuperSitu(5, 3) = ReadDataView34_1(0, "Situation0604")
            SuperSitu(5, 4) = ReadDataView34_1(0, "Situation0605")
            SuperSitu(5, 5) = ReadDataView34_1(0, "Situation0606")
        Else
            ' With no matching row, rows 3 to 5 of SuperSitu are not assigned here; only
            ' Layer34_1Clear runs.
            Layer34_1Clear()
        End If

        DataView34_2.RowFilter = tmpFilter

        RecordCountA = DataView34_2.Count
        If RecordCountA > 0 Then
            'レイヤ106_2
            SuperSitu(6, 0) = ReadDataView34_2(0, "Situation0701")
            SuperSitu(6, 1) = ReadDataView34_2(0, "Situation0702")
            SuperSitu(6, 2) = ReadDataView34_2(0, "Situation0703")
            SuperSitu(6, 3) = ReadDataView34_2(0, "Situation0704")
            SuperSitu(6, 4) = ReadDataView34_2(0, "Situation0705")
            SuperSitu(6, 5) = ReadDataView34_2(0, "Situation0706")
            SuperSitu(7, 0) = ReadDataView34_2(0, "Situation0801")
            SuperSitu(7, 1) = ReadDataView34_2(0, "Situation0802")
            SuperSitu(7, 2) = ReadDataView34_2(0, "Situation0803")
            SuperSitu(7, 3) = ReadDataView34_2(0, "Situation0804")
            SuperSitu(7, 4) = ReadDataView34_2(0, "Situation0805")
            SuperSitu(7, 5) = ReadDataView34_2(0, "Situation0806")
            SuperSitu(8, 0) = ReadDataView34_2(0, "Situation0901")
            SuperSitu(8, 1) = ReadDataView34_2(0, "Situation0902")
            SuperSitu(8, 2) = ReadDataView34_2(0, "Situation0903")
            SuperSitu(8, 3) = ReadDataView34_2(0, "Situation0904")
            SuperSitu(8, 4) = ReadDataView34_2(0, "Situation0905")
            SuperSitu(8, 5) = ReadDataView34_2(0, "Situation0906")
            ' Note is the only Layer34_2 field set here, and only when DataView34_2 has a matching
            ' row.
            Layer34_2.Note = ReadDataView34_2(0, "Note")
        Else
            ' With no matching row, rows 6 to 8 are not assigned here; only Layer34_2Clear is
            ' called.
            Layer34_2Clear()
        End If
    End Sub

    ''' <summary>
    ''' Text reader for DataView34 with the same DBNull-to-empty rule. It is used only for grid rows
    ''' 0 to 2.
    ''' </summary>
    Private Function ReadDataView34(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView34.Item(rn).Item(itm)) Then
            ReadDataView34 = ""
        Else
            ReadDataView34 = DataView34.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Text reader for DataView34_1, used for grid rows 3 to 5.
    ''' </summary>
    Private Function ReadDataView34_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView34_1.Item(rn).Item(itm)) Then
            ReadDataView34_1 = ""
        Else
            ReadDataView34_1 = DataView34_1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Text reader for DataView34_2, used for grid rows 6 to 8 and for Note.
    ''' </summary>
    Private Function ReadDataView34_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView34_2.Item(rn).Item(itm)) Then
            ReadDataView34_2 = ""
        Else
            ReadDataView34_2 = DataView34_2.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Resets each listed Layer31 field: the text fields to "" and Item to 0. These are the same
    ''' values the read helpers return for nulls, so a cleared layer looks like one loaded from a
    ''' row of nulls.
    ''' </summary>
    Private Sub Layer31Clear()
        Layer31.Director = ""
        Layer31.PassesYear = ""
        Layer31.PassesMonth = ""
        Layer31.PassesDay = ""
        Layer31.Applicant = ""
        Layer31.Applicant2 = ""
        Layer31.SuperName = ""
        Layer31.SuperName2 = ""
        Layer31.Item = 0
    End Sub

End Class
