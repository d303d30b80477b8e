' Loads one housing record's print data from four filtered DataViews into the Layer43 fields and
' the SuperSitu grid, blanks the Layer4x field groups, and keeps at most one of seven menu items
' checked. PushTable43 and PushTable44 each build the same filter from SelectIndex and
' BuildingItem and apply it to their views. They copy only the first matching row, using per-view
' Read helpers that turn DBNull into an empty string or zero. When a view has no matching row, the
' matching Layer clear routine runs instead, so a lookup with no data does not throw on row 0.
' Each view keeps the last RowFilter set on it, so later reads of these views see the last
' selected housing and item.
Option Strict Off
Option Explicit On
Partial Public Class PrintForm08
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seven menu items that SetMenuItem keeps mutually exclusive; WithEvents lets handlers attach
    ''' through Handles clauses, and the declaration order (1, 4, 5, 6, 2, 3, 7) has no effect on
    ''' behavior.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Source of the single row copied into Layer43; every PushTable43 call replaces its RowFilter.
    ''' </summary>
    Friend WithEvents DataView43 As System.Data.DataView
    ''' <summary>
    ''' DataView44, DataView44_1 and DataView44_2 each supply three rows of SuperSitu (rows 0 to 2,
    ''' 3 to 5 and 6 to 8), and all three share the filter text built in PushTable44.
    ''' </summary>
    Friend WithEvents DataView44 As System.Data.DataView
    Friend WithEvents DataView44_1 As System.Data.DataView
    Friend WithEvents DataView44_2 As System.Data.DataView

    ''' <summary>
    ''' Copies the record for the current SelectIndex and BuildingItem from DataView43 into Layer43,
    ''' or blanks Layer43 when nothing matches.
    ''' </summary>
    Private Sub PushTable43()
        Dim wStr As String
        ' Both values are concatenated as bare text with no quoting, so the filter parses only
        ' when each renders as a literal the DataView expression syntax can compare with the
        ' HousingID and Item columns; for example SelectIndex 12 and BuildingItem 3 give
        ' "HousingID = 12 And Item = 3".
        wStr = "HousingID = " & SelectIndex & _
            " And Item = " & BuildingItem
        DataView43.RowFilter = wStr
        ' Count is read after the filter is applied, so it is the number of rows for this housing
        ' and item only.
        Dim RN As Integer = DataView43.Count
        ' Only row 0 is read; if several rows match, the rest are ignored, and the view's sort
        ' decides which row comes first.
        If RN > 0 Then
            Layer43.Address0101 = ReadDataView43(0, "Address0101")
            Layer43.Address0102 = ReadDataView43(0, "Address0102")
            Layer43.Address0201 = ReadDataView43(0, "Address0201")
            Layer43.Address0202 = ReadDataView43(0, "Address0202")
            Layer43.CheckExistenceNum1 = ReadDataView43(0, "CheckExistenceNum1")
            ' ConstClass and FloorArea go through the Integer and Double readers, so a DBNull
            ' there becomes 0 rather than an empty string; every other column arrives as text.
            Layer43.ConstClass = ReadDataView43int(0, "ConstClass")
            Layer43.CheckExistenceNum2 = ReadDataView43(0, "CheckExistenceNum2")
            Layer43.BondNumber = ReadDataView43(0, "BondNumber")
            Layer43.BondDateYear = ReadDataView43(0, "BondDateYear")
            Layer43.BondDateMonth = ReadDataView43(0, "BondDateMonth")
            Layer43.BondDateDay = ReadDataView43(0, "BondDateDay")
            Layer43.BonderName = ReadDataView43(0, "BonderName")
            Layer43.StartDateYear = ReadDataView43(0, "StartDateYear")
            Layer43.StartDateMonth = ReadDataView43(0, "StartDateMonth")
            Layer43.StartDateDay = ReadDataView43(0, "StartDateDay")
            Layer43.CompletDateYear = ReadDataView43(0, "CompletDateYear")
            Layer43.CompletDateMonth = ReadDataView43(0, "CompletDateMonth")
            Layer43.CompletDateDay = ReadDataView43(0, "CompletDateDay")
            Layer43.FloorArea = ReadDataView43dbl(0, "FloorArea")
            Layer43.Inspec01Num1 = ReadDataView43(0, "Inspec01Num1")
            Layer43.Inspec01Num2 = ReadDataView43(0, "Inspec01Num2")
            Layer43.Inspec01Name1 = ReadDataView43(0, "Inspec01Name1")
            Layer43.Inspec01Name2 = ReadDataView43(0, "Inspec01Name2")
            Layer43.Inspec01Bonder1 = ReadDataView43(0, "Inspec01Bonder1")
            Layer43.Inspec01Bonder2 = ReadDataView43(0, "Inspec01Bonder2")
            Layer43.Inspec01BondNum1 = ReadDataView43(0, "Inspec01BondNum1")
            Layer43.Inspec01BondNum2 = ReadDataView43(0, "Inspec01BondNum2")
            Layer43.Inspec01Year1 = ReadDataView43(0, "Inspec01Year1")
            Layer43.Inspec01Month1 = ReadDataView43(0, "Inspec01Month1")
            Layer43.Inspec01Day1 = ReadDataView43(0, "Inspec01Day1")
            Layer43.Inspec01Year2 = ReadDataView43(0, "Inspec01Year2")
            Layer43.Inspec01Month2 = ReadDataView43(0, "Inspec01Month2")
            Layer43.Inspec01Day2 = ReadDataView43(0, "Inspec01Day2")
            Layer43.ChangeKind = ReadDataView43(0, "ChangeKind")
            Layer43.ChangeOutline = ReadDataView43(0, "ChangeOutline")
            Layer43.Note = ReadDataView43(0, "Note")
        Else
            ' With no match every Layer43 field is reset, so values from a previously selected
            ' record do not carry over into this one.
            Layer43Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn as a String, with DBNull mapped to an empty string; rn must be
    ''' below DataView43.Count or the row indexer throws, and PushTable43 checks Count before
    ''' calling.
    ''' </summary>
    Private Function ReadDataView43(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull((DataView43(rn)(itm))) Then
            ReadDataView43 = ""
        Else
            ' With Option Strict Off the Object value is converted to String implicitly at run
            ' time, so a stored number such as 5 comes back as "5".
            ReadDataView43 = DataView43(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Integer counterpart of ReadDataView43, used for ConstClass; DBNull yields 0.
    ''' </summary>
    Private Function ReadDataView43int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull((DataView43(rn)(itm))) Then
            ReadDataView43int = 0
        Else
            ' The implicit run-time conversion throws InvalidCastException for a value that cannot
            ' become an Integer, such as non-numeric text, and rounds a fractional value to the
            ' nearest even integer, so 2.5 becomes 2.
            ReadDataView43int = DataView43(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Double counterpart used for FloorArea; DBNull yields 0, so afterwards a missing area and a
    ''' stored 0 cannot be told apart.
    ''' </summary>
    Private Function ReadDataView43dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull((DataView43(rn)(itm))) Then
            ReadDataView43dbl = 0
        Else
            ReadDataView43dbl = DataView43(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Fills SuperSitu rows 0 to 8, columns 0 to 5, from three views that each hold three rows of
    ''' Situation columns, and copies the Note column of the third view into Layer44_2.
    ''' </summary>
    Private Sub PushTable44()
        Dim wStr As String
        ' Same filter text as PushTable43; it is built once and reused for all three views below,
        ' so all of them select the same housing and item.
        wStr = "HousingID = " & SelectIndex & _
            " And Item = " & BuildingItem
        DataView44.RowFilter = wStr
        ' The Count check guards the row-0 reads below, which would throw on an empty view.
        Dim RN As Integer = DataView44.Count
        If RN > 0 Then
            ' Column SituationRRCC goes to SuperSitu(RR - 1, CC - 1); for example Situation0304
            ' lands in SuperSitu(2, 3).
            SuperSitu(0, 0) = ReadDataView44(0, "Situation0101")
            SuperSitu(0, 1) = ReadDataView44(0, "Situation0102")
            SuperSitu(0, 2) = ReadDataView44(0, "Situation0103")
            SuperSitu(0, 3) = ReadDataView44(0, "Situation0104")
            SuperSitu(0, 4) = ReadDataView44(0, "Situation0105")
            SuperSitu(0, 5) = ReadDataView44(0, "Situation0106")
            SuperSitu(1, 0) = ReadDataView44(0, "Situation0201")
            SuperSitu(1, 1) = ReadDataView44(0, "Situation0202")
            SuperSitu(1, 2) = ReadDataView44(0, "Situation0203")
            SuperSitu(1, 3) = ReadDataView44(0, "Situation0204")
            SuperSitu(1, 4) = ReadDataView44(0, "Situation0205")
            SuperSitu(1, 5) = ReadDataView44(0, "Situation0206")
            SuperSitu(2, 0) = ReadDataView44(0, "Situation0301")
            SuperSitu(2, 1) = ReadDataView44(0, "Situation0302")
            SuperSitu(2, 2) = ReadDataView44(0, "Situation0303")
            SuperSitu(2, 3) = ReadDataView44(0, "Situation0304")
            SuperSitu(2, 4) = ReadDataView44(0, "Situation0305")
            SuperSitu(2, 5) = ReadDataView44(0, "Situation0306")
        Else
            ' When DataView44 has no match, Layer44Clear runs and the assignments to SuperSitu
            ' rows 0 to 2 are skipped.
            Layer44Clear()
        End If

        'DataView44_1
        DataView44_1.RowFilter = wStr
        ' RN is reused for each view, and each view is checked on its own, so one view lacking a
        ' row does not stop the others from filling their part of the grid.
        RN = DataView44_1.Count
        If RN > 0 Then
            ' Rows 3 to 5 of SuperSitu come from the Situation04xx to Situation06xx columns of
            ' this view.
            SuperSitu(3, 0) = ReadDataView44_1(0, "Situation0401")
            SuperSitu(3, 1) = ReadDataView44_1(0, "Situation0402")
            SuperSitu(3, 2) = ReadDataView44_1(0, "Situation0403")
            SuperSitu(3, 3) = ReadDataView44_1(0, "Situation0404")
            SuperSitu(3, 4) = ReadDataView44_1(0, "Situation0405")
            SuperSitu(3, 5) = ReadDataView44_1(0, "Situation0406")
            SuperSitu(4, 0) = ReadDataView44_1(0, "Situation0501")
            SuperSitu(4, 1) = ReadDataView44_1(0, "Situation0502")
            SuperSitu(4, 2) = ReadDataView44_1(0, "Situation0503")
            SuperSitu(4, 3) = ReadDataView44_1(0, "Situation0504")
            SuperSitu(4, 4) = ReadDataView44_1(0, "Situation0505")
            SuperSitu(4, 5) = ReadDataView44_1(0, "Situation0506")
            SuperSitu(5, 0) = ReadDataView44_1(0, "Situation0601")
            SuperSitu(5, 1) = ReadDataView44_1(0, "Situation0602")
            SuperSitu(5, 2) = ReadDataView44_1(0, "Situation0603")
            SuperSitu(5, 3) = ReadDataView44_1(0, "Situation0604")
            SuperSitu(5, 4) = ReadDataView44_1(0, "Situation0605")
            SuperSitu(5, 5) = ReadDataView44_1(0, "Situation0606")
        Else
            ' Each view has its own clear routine, in step with the Layer44, Layer44_1 and
            ' Layer44_2 groups.
            Layer44_1Clear()
        End If

        'DataView44_2
        DataView44_2.RowFilter = wStr
        ' Rows 6 to 8 of SuperSitu come from this view, which is also the only one of the three
        ' read for a Note column.
        RN = DataView44_2.Count
        If RN > 0 Then
            SuperSitu(6, 0) = ReadDataView44_2(0, "Situation0701")
            SuperSitu(6, 1) = ReadDataView44_2(0, "Situation0702")
            SuperSitu(6, 2) = ReadDataView44_2(0, "Situation0703")
            SuperSitu(6, 3) = ReadDataView44_2(0, "Situation0704")
            SuperSitu(6, 4) = ReadDataView44_2(0, "Situation0705")
            SuperSitu(6, 5) = ReadDataView44_2(0, "Situation0706")
            SuperSitu(7, 0) = ReadDataView44_2(0, "Situation0801")
            SuperSitu(7, 1) = ReadDataView44_2(0, "Situation0802")
            SuperSitu(7, 2) = ReadDataView44_2(0, "Situation0803")
            SuperSitu(7, 3) = ReadDataView44_2(0, "Situation0804")
            SuperSitu(7, 4) = ReadDataView44_2(0, "Situation0805")
            SuperSitu(7, 5) = ReadDataView44_2(0, "Situation0806")
            SuperSitu(8, 0) = ReadDataView44_2(0, "Situation0901")
            SuperSitu(8, 1) = ReadDataView44_2(0, "Situation0902")
            SuperSitu(8, 2) = ReadDataView44_2(0, "Situation0903")
            SuperSitu(8, 3) = ReadDataView44_2(0, "Situation0904")
            SuperSitu(8, 4) = ReadDataView44_2(0, "Situation0905")
            SuperSitu(8, 5) = ReadDataView44_2(0, "Situation0906")

            ' Note is the one value from this view that goes into Layer44_2 instead of SuperSitu.
            Layer44_2.Note = ReadDataView44_2(0, "Note")
        Else
            Layer44_2Clear()
        End If
    End Sub

    ''' <summary>
    ''' String reader for DataView44 with DBNull mapped to an empty string; rn must be below the
    ''' view's Count, as the checks in PushTable44 ensure.
    ''' </summary>
    Private Function ReadDataView44(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull((DataView44(rn)(itm))) Then
            ReadDataView44 = ""
        Else
            ReadDataView44 = DataView44(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Same as ReadDataView44 but reads DataView44_1, so its row index is checked against that
    ''' view's Count.
    ''' </summary>
    Private Function ReadDataView44_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull((DataView44_1(rn)(itm))) Then
            ReadDataView44_1 = ""
        Else
            ReadDataView44_1 = DataView44_1(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Same as ReadDataView44 but reads DataView44_2, which also serves the Note column.
    ''' </summary>
    Private Function ReadDataView44_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull((DataView44_2(rn)(itm))) Then
            ReadDataView44_2 = ""
        Else
            ReadDataView44_2 = DataView44_2(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Resets Layer41 to blanks, with the text fields set to an empty string and Item set to 0.
    ''' </summary>
    Private Sub Layer41Clear()

        Layer41.Director = ""
        Layer41.PassesYear = ""
        Layer41.PassesMonth = ""
        Layer41.PassesDay = ""
        Layer41.Applicant = ""
        Layer41.Applicant2 = ""
        Layer41.SuperName = ""
        Layer41.SuperName2 = ""
        Layer41.Item = 0
    End Sub

    ''' <summary>
    ''' Blanks every Layer42 field: the owner block, the representative block and four designer
    ''' blocks, each designer block having the same thirteen fields.
    ''' </summary>
    Private Sub Layer42Clear()
        Layer42.OwnerKana = ""
        Layer42.OwnerName = ""
        Layer42.OwnerMail = ""
        Layer42.OwnerAddress1 = ""
        Layer42.OwnerAddress2 = ""
        Layer42.OwnerTel = ""
        Layer42.RepreQuolification = ""
        Layer42.RepreRegist1 = ""
        Layer42.RepreNum1 = ""
        Layer42.RepreName = ""
        Layer42.RepreOffice = ""
        Layer42.RepreRegist2 = ""
        Layer42.RepreNum2 = ""
        Layer42.RepreOfficeName = ""
        Layer42.RepreMail = ""
        Layer42.RepreAddress1 = ""
        Layer42.RepreAddress2 = ""
        Layer42.RepreTel = ""

        Layer42.Designer1Quolification = ""
        Layer42.Designer1Regist1 = ""
        Layer42.Designer1Num1 = ""
        Layer42.Designer1Name = ""
        Layer42.Designer1Office = ""
        Layer42.Designer1Regist2 = ""
        Layer42.Designer1Num2 = ""
        Layer42.Designer1OfficeName = ""
        Layer42.Designer1Mail = ""
        Layer42.Designer1Address1 = ""
        Layer42.Designer1Address2 = ""
        Layer42.Designer1Tel = ""
        Layer42.Designer1Books = ""

        Layer42.Designer2Quolification = ""
        Layer42.Designer2Regist1 = ""
        Layer42.Designer2Num1 = ""
        Layer42.Designer2Name = ""
        Layer42.Designer2Office = ""
        Layer42.Designer2Regist2 = ""
        Layer42.Designer2Num2 = ""
        Layer42.Designer2OfficeName = ""
        Layer42.Designer2Mail = ""
        Layer42.Designer2Address1 = ""
        Layer42.Designer2Address2 = ""
        Layer42.Designer2Tel = ""
        Layer42.Designer2Books = ""

        Layer42.Designer3Quolification = ""
        Layer42.Designer3Regist1 = ""
        Layer42.Designer3Num1 = ""
        Layer42.Designer3Name = ""
        Layer42.Designer3Office = ""
        Layer42.Designer3Regist2 = ""
        Layer42.Designer3Num2 = ""
        Layer42.Designer3OfficeName = ""
        Layer42.Designer3Mail = ""
        Layer42.Designer3Address1 = ""
        Layer42.Designer3Address2 = ""
        Layer42.Designer3Tel = ""
        Layer42.Designer3Books = ""

        Layer42.Designer4Quolification = ""
        Layer42.Designer4Regist1 = ""
        Layer42.Designer4Num1 = ""
        Layer42.Designer4Name = ""
        Layer42.Designer4Office = ""
        Layer42.Designer4Regist2 = ""
        Layer42.Designer4Num2 = ""
        Layer42.Designer4OfficeName = ""
        Layer42.Designer4Mail = ""
        Layer42.Designer4Address1 = ""
        Layer42.Designer4Address2 = ""
        Layer42.Designer4Tel = ""
        Layer42.Designer4Books = ""
    End Sub

    ''' <summary>
    ''' Blanks the four supervisor blocks of Layer42_1 and its first equipment block.
    ''' </summary>
    Private Sub Layer42_1Clear()
        Layer42_1.Super1Quolification = ""
        Layer42_1.Super1Regist1 = ""
        Layer42_1.Super1Num1 = ""
        Layer42_1.Super1Name = ""
        Layer42_1.Super1Office = ""
        Layer42_1.Super1Regist2 = ""
        Layer42_1.Super1Num2 = ""
        Layer42_1.Super1OfficeName = ""
        Layer42_1.Super1Mail = ""
        Layer42_1.Super1Address1 = ""
        Layer42_1.Super1Address2 = ""
        Layer42_1.Super1Tel = ""
        Layer42_1.Super1Books = ""

        Layer42_1.Super2Quolification = ""
        Layer42_1.Super2Regist1 = ""
        Layer42_1.Super2Num1 = ""
        Layer42_1.Super2Name = ""
        Layer42_1.Super2Office = ""
        Layer42_1.Super2Regist2 = ""
        Layer42_1.Super2Num2 = ""
        Layer42_1.Super2OfficeName = ""
        Layer42_1.Super2Mail = ""
        Layer42_1.Super2Address1 = ""
        Layer42_1.Super2Address2 = ""
        Layer42_1.Super2Tel = ""
        Layer42_1.Super2Books = ""

        Layer42_1.Super3Quolification = ""
        Layer42_1.Super3Regist1 = ""
        Layer42_1.Super3Num1 = ""
        Layer42_1.Super3Name = ""
        Layer42_1.Super3Office = ""
        Layer42_1.Super3Regist2 = ""
        Layer42_1.Super3Num2 = ""
        Layer42_1.Super3OfficeName = ""
        Layer42_1.Super3Mail = ""
        Layer42_1.Super3Address1 = ""
        Layer42_1.Super3Address2 = ""
        Layer42_1.Super3Tel = ""
        Layer42_1.Super3Books = ""

        Layer42_1.Super4Quolification = ""
        Layer42_1.Super4Regist1 = ""
        Layer42_1.Super4Num1 = ""
        Layer42_1.Super4Name = ""
        Layer42_1.Super4Office = ""
        Layer42_1.Super4Regist2 = ""
        Layer42_1.Super4Num2 = ""
        Layer42_1.Super4OfficeName = ""
        Layer42_1.Super4Mail = ""
        Layer42_1.Super4Address1 = ""
        Layer42_1.Super4Address2 = ""
        Layer42_1.Super4Tel = ""
        Layer42_1.Super4Books = ""

        Layer42_1.Equip1Name = ""
        Layer42_1.Equip1OfficeName = ""
        Layer42_1.Equip1Mail = ""
        Layer42_1.Equip1Address1 = ""
        Layer42_1.Equip1Address2 = ""
        Layer42_1.Equip1Tel = ""
        Layer42_1.Equip1Num = ""
        Layer42_1.Equip1Books = ""
    End Sub

    ''' <summary>
    ''' Blanks equipment blocks 2 to 4, the construction block and Note of Layer42_2; with
    ''' Layer42_1Clear this covers Equip1 through Equip4.
    ''' </summary>
    Private Sub Layer42_2Clear()
        Layer42_2.Equip2Name = ""
        Layer42_2.Equip2OfficeName = ""
        Layer42_2.Equip2Mail = ""
        Layer42_2.Equip2Address1 = ""
        Layer42_2.Equip2Address2 = ""
        Layer42_2.Equip2Tel = ""
        Layer42_2.Equip2Num = ""
        Layer42_2.Equip2Books = ""

        Layer42_2.Equip3Name = ""
        Layer42_2.Equip3OfficeName = ""
        Layer42_2.Equip3Mail = ""
        Layer42_2.Equip3Address1 = ""
        Layer42_2.Equip3Address2 = ""
        Layer42_2.Equip3Tel = ""
        Layer42_2.Equip3Num = ""
        Layer42_2.Equip3Books = ""

        Layer42_2.Equip4Name = ""
        Layer42_2.Equip4OfficeName = ""
        Layer42_2.Equip4Mail = ""
        Layer42_2.Equip4Address1 = ""
        Layer42_2.Equip4Address2 = ""
        Layer42_2.Equip4Tel = ""
        Layer42_2.Equip4Num = ""
        Layer42_2.Equip4Books = ""

        Layer42_2.ConstName = ""
        Layer42_2.ConstRegist = ""
        Layer42_2.ConstNum = ""
        Layer42_2.ConstOfficeName = ""
        Layer42_2.ConstMail = ""
        Layer42_2.ConstAddress1 = ""
        Layer42_2.ConstAddress2 = ""
        Layer42_2.ConstTel = ""
        Layer42_2.Note = ""
    End Sub

    ''' <summary>
    ''' Resets the same Layer43 fields that PushTable43 fills, with ConstClass and FloorArea set to
    ''' 0 and all the others to an empty string.
    ''' </summary>
    Private Sub Layer43Clear()
        Layer43.Address0101 = ""
        Layer43.Address0102 = ""
        Layer43.Address0201 = ""
        Layer43.Address0202 = ""

        Layer43.CheckExistenceNum1 = ""
        Layer43.ConstClass = 0
        Layer43.CheckExistenceNum2 = ""
        Layer43.BondNumber = ""
        Layer43.BondDateYear = ""
        Layer43.BondDateMonth = ""
        Layer43.BondDateDay = ""
        Layer43.BonderName = ""
        Layer43.StartDateYear = ""
        Layer43.StartDateMonth = ""
        Layer43.StartDateDay = ""
        Layer43.CompletDateYear = ""
        Layer43.CompletDateMonth = ""
        Layer43.CompletDateDay = ""

        Layer43.FloorArea = 0
        Layer43.Inspec01Num1 = ""
        Layer43.Inspec01Num2 = ""
        Layer43.Inspec01Name1 = ""
        Layer43.Inspec01Name2 = ""
        Layer43.Inspec01Bonder1 = ""
        Layer43.Inspec01Bonder2 = ""
        Layer43.Inspec01BondNum1 = ""
        Layer43.Inspec01BondNum2 = ""
        Layer43.Inspec01Year1 = ""
        Layer43.Inspec01Month1 = ""
        Layer43.Inspec01Day1 = ""
        Layer43.Inspec01Year2 = ""
        Layer43.Inspec01Month2 = ""
        Layer43.Inspec01Day2 = ""

        Layer43.ChangeKind = ""
        Layer43.ChangeOutline = ""
        Layer43.Note = ""
    End Sub

    ''' <summary>
    ''' Blanks the 18 Situation fields of Layer44, rows 01 to 03 by columns 01 to 06.
    ''' </summary>
    Private Sub Layer44Clear()
        Layer44.Situation0101 = ""
        Layer44.Situation0102 = ""
        Layer44.Situation0103 = ""
        Layer44.Situation0104 = ""
        Layer44.Situation0105 = ""
        Layer44.Situation0106 = ""

        Layer44.Situation0201 = ""
        Layer44.Situation0202 = ""
        Layer44.Situation0203 = ""
        Layer44.Situation0204 = ""
        Layer44.Situation0205 = ""
        Layer44.Situation0206 = ""

        Layer44.Situation0301 = ""
        Layer44.Situation0302 = ""
        Layer44.Situation0303 = ""
        Layer44.Situation0304 = ""
        Layer44.Situation0305 = ""
        Layer44.Situation0306 = ""

    End Sub

    ''' <summary>
    ''' Blanks the 18 Situation fields of Layer44_1, rows 04 to 06.
    ''' </summary>
    Private Sub Layer44_1Clear()
        Layer44_1.Situation0401 = ""
        Layer44_1.Situation0402 = ""
        Layer44_1.Situation0403 = ""
        Layer44_1.Situation0404 = ""
        Layer44_1.Situation0405 = ""
        Layer44_1.Situation0406 = ""

        Layer44_1.Situation0501 = ""
        Layer44_1.Situation0502 = ""
        Layer44_1.Situation0503 = ""
        Layer44_1.Situation0504 = ""
        Layer44_1.Situation0505 = ""
        Layer44_1.Situation0506 = ""

        Layer44_1.Situation0601 = ""
        Layer44_1.Situation0602 = ""
        Layer44_1.Situation0603 = ""
        Layer44_1.Situation0604 = ""
        Layer44_1.Situation0605 = ""
        Layer44_1.Situation0606 = ""
    End Sub

    ''' <summary>
    ''' Blanks the 18 Situation fields of Layer44_2, rows 07 to 09, along with its Note.
    ''' </summary>
    Private Sub Layer44_2Clear()
        Layer44_2.Situation0701 = ""
        Layer44_2.Situation0702 = ""
        Layer44_2.Situation0703 = ""
        Layer44_2.Situation0704 = ""
        Layer44_2.Situation0705 = ""
        Layer44_2.Situation0706 = ""

        Layer44_2.Situation0801 = ""
        Layer44_2.Situation0802 = ""
        Layer44_2.Situation0803 = ""
        Layer44_2.Situation0804 = ""
        Layer44_2.Situation0805 = ""
        Layer44_2.Situation0806 = ""

        Layer44_2.Situation0901 = ""
        Layer44_2.Situation0902 = ""
        Layer44_2.Situation0903 = ""
        Layer44_2.Situation0904 = ""
        Layer44_2.Situation0905 = ""
        Layer44_2.Situation0906 = ""
        Layer44_2.Note = ""
    End Sub

    ''' <summary>
    ''' Leaves the menu item numbered n as the only checked one.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        ' Every item is unchecked first, so at most one ends up checked whatever the earlier state
        ' was.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        ' An n outside 1 to 7, such as 0, matches no Case and leaves all seven items unchecked.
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
