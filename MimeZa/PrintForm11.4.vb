' Loads the record for the currently selected housing into two layer objects, and resets those
' layers when no record exists. PushTable67 filters DataView67 and DataView67_1 by HousingID =
' SelectIndex. It then copies row 0 of each view field by field through ReadDataView67 or
' ReadDataView67_1, which turn database nulls into empty strings. If a view has no matching row,
' Layer67Clear or Layer67_1Clear blanks that layer instead. Both RowFilter settings stay in force
' after the call, so any later read of these views sees only rows for that housing. SetMenuItem
' keeps a single check mark across the seven menu items.
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input

Partial Public Class PrintForm11

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These seven items form one group in SetMenuItem, which picks the item by the digit in its
    ''' name rather than by the order of these declarations.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Fills Layer67 and Layer67_1 from the two views for the same HousingID. Each view is handled
    ''' on its own, so one layer can be filled while the other is cleared. Only the first matching
    ''' row is copied; if the filter matches several rows, those after index 0 are ignored.
    ''' </summary>
    Private Sub PushTable67()

        Dim wStr As String
        Dim dRow As Integer

        ' The filter text is built by concatenation and replaces any earlier filter on the view.
        ' For example, SelectIndex 12 gives "HousingID = 12", and Count then reports only the rows
        ' that pass that filter.
        wStr = "HousingID = " & SelectIndex
        DataView67.RowFilter = wStr
        dRow = DataView67.Count

        ' Row 0 is read only after Count > 0 is confirmed, because indexing an empty view would
        ' raise an exception.
        If dRow > 0 Then
            ' Every column passes through ReadDataView67, so a null column arrives as an empty
            ' string. Without that, assigning DBNull to a string would fail with a conversion
            ' error. The column names here must match the table exactly, and the same property
            ' list must also appear in Layer67Clear.
            Layer67.OwnerKana = ReadDataView67(0, "OwnerKana")
            Layer67.OwnerName = ReadDataView67(0, "OwnerName")
            Layer67.OwnerMail = ReadDataView67(0, "OwnerMail")
            Layer67.OwnerAddress1 = ReadDataView67(0, "OwnerAddress1")
            Layer67.OwnerAddress2 = ReadDataView67(0, "OwnerAddress2")
            Layer67.OwnerTel = ReadDataView67(0, "OwnerTel")
            Layer67.RepreQuolification = ReadDataView67(0, "RepreQuolification")
            Layer67.RepreRegist1 = ReadDataView67(0, "RepreRegist1")
            Layer67.RepreNum1 = ReadDataView67(0, "RepreNum1")
            Layer67.RepreName = ReadDataView67(0, "RepreName")
            Layer67.RepreOffice = ReadDataView67(0, "RepreOffice")
            Layer67.RepreRegist2 = ReadDataView67(0, "RepreRegist2")
            Layer67.RepreNum2 = ReadDataView67(0, "RepreNum2")
            Layer67.RepreOfficeName = ReadDataView67(0, "RepreOfficeName")
            Layer67.RepreMail = ReadDataView67(0, "RepreMail")
            Layer67.RepreAddress1 = ReadDataView67(0, "RepreAddress1")
            Layer67.RepreAddress2 = ReadDataView67(0, "RepreAddress2")
            Layer67.RepreTel = ReadDataView67(0, "RepreTel")
            Layer67.Designer1Quolification = ReadDataView67(0, "Designer1Quolification")
            Layer67.Designer1Regist1 = ReadDataView67(0, "Designer1Regist1")
            Layer67.Designer1Num1 = ReadDataView67(0, "Designer1Num1")
            Layer67.Designer1Name = ReadDataView67(0, "Designer1Name")
            Layer67.Designer1Office = ReadDataView67(0, "Designer1Office")
            Layer67.Designer1Regist2 = ReadDataView67(0, "Designer1Regist2")
            Layer67.Designer1Num2 = ReadDataView67(0, "Designer1Num2")
            Layer67.Designer1OfficeName = ReadDataView67(0, "Designer1OfficeName")
            Layer67.Designer1Mail = ReadDataView67(0, "Designer1Mail")
            Layer67.Designer1Address1 = ReadDataView67(0, "Designer1Address1")
            Layer67.Designer1Address2 = ReadDataView67(0, "Designer1Address2")
            Layer67.Designer1Tel = ReadDataView67(0, "Designer1Tel")
            Layer67.Designer1Books = ReadDataView67(0, "Designer1Books")
            Layer67.Designer2Quolification = ReadDataView67(0, "Designer2Quolification")
            Layer67.Designer2Regist1 = ReadDataView67(0, "Designer2Regist1")
            Layer67.Designer2Num1 = ReadDataView67(0, "Designer2Num1")
            Layer67.Designer2Name = ReadDataView67(0, "Designer2Name")
            Layer67.Designer2Office = ReadDataView67(0, "Designer2Office")
            Layer67.Designer2Regist2 = ReadDataView67(0, "Designer2Regist2")
            Layer67.Designer2Num2 = ReadDataView67(0, "Designer2Num2")
            Layer67.Designer2OfficeName = ReadDataView67(0, "Designer2OfficeName")
            Layer67.Designer2Mail = ReadDataView67(0, "Designer2Mail")
            Layer67.Designer2Address1 = ReadDataView67(0, "Designer2Address1")
            Layer67.Designer2Address2 = ReadDataView67(0, "Designer2Address2")
            Layer67.Designer2Tel = ReadDataView67(0, "Designer2Tel")
            Layer67.Designer2Books = ReadDataView67(0, "Designer2Books")
            Layer67.Designer3Quolification = ReadDataView67(0, "Designer3Quolification")
            Layer67.Designer3Regist1 = ReadDataView67(0, "Designer3Regist1")
            Layer67.Designer3Num1 = ReadDataView67(0, "Designer3Num1")
            Layer67.Designer3Name = ReadDataView67(0, "Designer3Name")
            Layer67.Designer3Office = ReadDataView67(0, "Designer3Office")
            Layer67.Designer3Regist2 = ReadDataView67(0, "Designer3Regist2")
            Layer67.Designer3Num2 = ReadDataView67(0, "Designer3Num2")
            Layer67.Designer3OfficeName = ReadDataView67(0, "Designer3OfficeName")
            Layer67.Designer3Mail = ReadDataView67(0, "Designer3Mail")
            Layer67.Designer3Address1 = ReadDataView67(0, "Designer3Address1")
            Layer67.Designer3Address2 = ReadDataView67(0, "Designer3Address2")
            Layer67.Designer3Tel = ReadDataView67(0, "Designer3Tel")
            Layer67.Designer3Books = ReadDataView67(0, "Designer3Books")
            Layer67.Designer4Quolification = ReadDataView67(0, "Designer4Quolification")
            Layer67.Designer4Regist1 = ReadDataView67(0, "Designer4Regist1")
            Layer67.Designer4Num1 = ReadDataView67(0, "Designer4Num1")
            Layer67.Designer4Name = ReadDataView67(0, "Designer4Name")
            Layer67.Designer4Office = ReadDataView67(0, "Designer4Office")
            Layer67.Designer4Regist2 = ReadDataView67(0, "Designer4Regist2")
            Layer67.Designer4Num2 = ReadDataView67(0, "Designer4Num2")
            Layer67.Designer4OfficeName = ReadDataView67(0, "Designer4OfficeName")
            Layer67.Designer4Mail = ReadDataView67(0, "Designer4Mail")
            Layer67.Designer4Address1 = ReadDataView67(0, "Designer4Address1")
            Layer67.Designer4Address2 = ReadDataView67(0, "Designer4Address2")
            Layer67.Designer4Tel = ReadDataView67(0, "Designer4Tel")
            Layer67.Designer4Books = ReadDataView67(0, "Designer4Books")
        Else
            ' With no matching row, the layer is blanked so values from the previously selected
            ' housing are not left behind.
            Layer67Clear()
        End If

        ' The second view gets the same HousingID filter, so both layers describe the same
        ' housing.
        wStr = "HousingID = " & SelectIndex
        DataView67_1.RowFilter = wStr
        dRow = DataView67_1.Count

        ' The same Count check guards the reads of row 0 from DataView67_1.
        If dRow > 0 Then
            ' The fields are copied as strings, including the year, month and day parts of each
            ' date, so no date parsing or validation happens here.
            Layer67_1.ConstName = ReadDataView67_1(0, "ConstName")
            Layer67_1.ConstRegist = ReadDataView67_1(0, "ConstRegist")
            Layer67_1.ConstNum = ReadDataView67_1(0, "ConstNum")
            Layer67_1.ConstOfficeName = ReadDataView67_1(0, "ConstOfficeName")
            Layer67_1.ConstMail = ReadDataView67_1(0, "ConstMail")
            Layer67_1.ConstAddress1 = ReadDataView67_1(0, "ConstAddress1")
            Layer67_1.ConstAddress2 = ReadDataView67_1(0, "ConstAddress2")
            Layer67_1.ConstTel = ReadDataView67_1(0, "ConstTel")
            Layer67_1.InstallationAddress1 = ReadDataView67_1(0, "InstallationAddress1")
            Layer67_1.InstallationAddress2 = ReadDataView67_1(0, "InstallationAddress2")
            Layer67_1.InstallationKana = ReadDataView67_1(0, "InstallationKana")
            Layer67_1.InstallationName = ReadDataView67_1(0, "InstallationName")
            Layer67_1.InstallationUse = ReadDataView67_1(0, "InstallationUse")
            Layer67_1.EquipmentNote = ReadDataView67_1(0, "EquipmentNote")
            Layer67_1.StartDateYear = ReadDataView67_1(0, "StartDateYear")
            Layer67_1.StartDateMonth = ReadDataView67_1(0, "StartDateMonth")
            Layer67_1.StartDateDay = ReadDataView67_1(0, "StartDateDay")
            Layer67_1.CompletDateYear = ReadDataView67_1(0, "CompletDateYear")
            Layer67_1.CompletDateMonth = ReadDataView67_1(0, "CompletDateMonth")
            Layer67_1.CompletDateDay = ReadDataView67_1(0, "CompletDateDay")
            Layer67_1.SpecDate01Num = ReadDataView67_1(0, "SpecDate01Num")
            Layer67_1.SpecDate01Year = ReadDataView67_1(0, "SpecDate01Year")
            Layer67_1.SpecDate01Month = ReadDataView67_1(0, "SpecDate01Month")
            Layer67_1.SpecDate01Day = ReadDataView67_1(0, "SpecDate01Day")
            Layer67_1.SpecDate01Name = ReadDataView67_1(0, "SpecDate01Name")
            Layer67_1.SpecDate02Num = ReadDataView67_1(0, "SpecDate02Num")
            Layer67_1.SpecDate02Year = ReadDataView67_1(0, "SpecDate02Year")
            Layer67_1.SpecDate02Month = ReadDataView67_1(0, "SpecDate02Month")
            Layer67_1.SpecDate02Day = ReadDataView67_1(0, "SpecDate02Day")
            Layer67_1.SpecDate02Name = ReadDataView67_1(0, "SpecDate02Name")
            Layer67_1.Note = ReadDataView67_1(0, "Note")
        Else
            ' As with Layer67, a housing with no row in this view leaves Layer67_1 entirely blank
            ' rather than partly stale.
            Layer67_1Clear()
        End If

    End Sub

    ''' <summary>
    ''' Returns the value of column itm in row rn of the filtered DataView67 as a String. A database
    ''' null becomes "", and any other value goes through Visual Basic's implicit conversion, so an
    ''' integer 5 becomes "5". An unknown column name or a row index past Count raises an exception.
    ''' PushTable67 only ever passes row 0 after checking Count.
    ''' </summary>
    Private Function ReadDataView67(ByVal rn As Integer, ByVal itm As String) As String

        Dim ws As String

        ' IsDBNull is tested before the value is assigned, because converting DBNull to String
        ' throws.
        If IsDBNull(DataView67(rn).Item(itm)) Then
            ws = ""
        Else
            ws = DataView67(rn).Item(itm)
        End If
        ReadDataView67 = ws

    End Function

    ''' <summary>
    ''' Works like ReadDataView67 but reads DataView67_1, so it depends on whatever RowFilter was
    ''' last set on that view.
    ''' </summary>
    Private Function ReadDataView67_1(ByVal rn As Integer, ByVal itm As String) As String

        Dim ws As String

        ' The same DBNull guard applies here, since several of the text and date columns read from
        ' this view may be null.
        If IsDBNull(DataView67_1(rn).Item(itm)) Then
            ws = ""
        Else
            ws = DataView67_1(rn).Item(itm)
        End If
        ReadDataView67_1 = ws

    End Function


    ''' <summary>
    ''' Resets the thirteen Layer20 properties to empty strings, following the same pattern as the
    ''' other Clear routines. Any property added to Layer20 that must start blank needs a line here.
    ''' </summary>
    Private Sub Layer20Clear()

        Layer20.Director = ""
        Layer20.Numb = ""
        Layer20.PassesYear = ""
        Layer20.PassesMonth = ""
        Layer20.PassesDay = ""
        Layer20.Applicant = ""
        Layer20.Applicant2 = ""
        Layer20.BondNumber = ""
        Layer20.BondDateYear = ""
        Layer20.BondDateMonth = ""
        Layer20.BondDateDay = ""
        Layer20.BonderName = ""
        Layer20.BondNote = ""

    End Sub


    ''' <summary>
    ''' Blanks exactly the properties that PushTable67 fills on Layer67, in the same order. A column
    ''' added to one list but not the other would either keep a stale value after a failed lookup or
    ''' never be filled.
    ''' </summary>
    Private Sub Layer67Clear()

        ' Empty strings are used rather than Nothing, matching what ReadDataView67 returns for
        ' null columns. Callers therefore see the same value for "no record" and for "null
        ' column".
        Layer67.OwnerKana = ""
        Layer67.OwnerName = ""
        Layer67.OwnerMail = ""
        Layer67.OwnerAddress1 = ""
        Layer67.OwnerAddress2 = ""
        Layer67.OwnerTel = ""
        Layer67.RepreQuolification = ""
        Layer67.RepreRegist1 = ""
        Layer67.RepreNum1 = ""
        Layer67.RepreName = ""
        Layer67.RepreOffice = ""
        Layer67.RepreRegist2 = ""
        Layer67.RepreNum2 = ""
        Layer67.RepreOfficeName = ""
        Layer67.RepreMail = ""
        Layer67.RepreAddress1 = ""
        Layer67.RepreAddress2 = ""
        Layer67.RepreTel = ""
        Layer67.Designer1Quolification = ""
        Layer67.Designer1Regist1 = ""
        Layer67.Designer1Num1 = ""
        Layer67.Designer1Name = ""
        Layer67.Designer1Office = ""
        Layer67.Designer1Regist2 = ""
        Layer67.Designer1Num2 = ""
        Layer67.Designer1OfficeName = ""
        Layer67.Designer1Mail = ""
        Layer67.Designer1Address1 = ""
        Layer67.Designer1Address2 = ""
        Layer67.Designer1Tel = ""
        Layer67.Designer1Books = ""
        Layer67.Designer2Quolification = ""
        Layer67.Designer2Regist1 = ""
        Layer67.Designer2Num1 = ""
        Layer67.Designer2Name = ""
        Layer67.Designer2Office = ""
        Layer67.Designer2Regist2 = ""
        Layer67.Designer2Num2 = ""
        Layer67.Designer2OfficeName = ""
        Layer67.Designer2Mail = ""
        Layer67.Designer2Address1 = ""
        Layer67.Designer2Address2 = ""
        Layer67.Designer2Tel = ""
        Layer67.Designer2Books = ""
        Layer67.Designer3Quolification = ""
        Layer67.Designer3Regist1 = ""
        Layer67.Designer3Num1 = ""
        Layer67.Designer3Name = ""
        Layer67.Designer3Office = ""
        Layer67.Designer3Regist2 = ""
        Layer67.Designer3Num2 = ""
        Layer67.Designer3OfficeName = ""
        Layer67.Designer3Mail = ""
        Layer67.Designer3Address1 = ""
        Layer67.Designer3Address2 = ""
        Layer67.Designer3Tel = ""
        Layer67.Designer3Books = ""
        Layer67.Designer4Quolification = ""
        Layer67.Designer4Regist1 = ""
        Layer67.Designer4Num1 = ""
        Layer67.Designer4Name = ""
        Layer67.Designer4Office = ""
        Layer67.Designer4Regist2 = ""
        Layer67.Designer4Num2 = ""
        Layer67.Designer4OfficeName = ""
        Layer67.Designer4Mail = ""
        Layer67.Designer4Address1 = ""
        Layer67.Designer4Address2 = ""
        Layer67.Designer4Tel = ""
        Layer67.Designer4Books = ""

    End Sub


    ''' <summary>
    ''' Counterpart of Layer67Clear for Layer67_1. It covers the builder, installation, date,
    ''' spec-date and note fields that PushTable67 reads from DataView67_1.
    ''' </summary>
    Private Sub Layer67_1Clear()

        ' The list must stay in step with the assignments in PushTable67; the note field is the
        ' last entry in both.
        Layer67_1.ConstName = ""
        Layer67_1.ConstRegist = ""
        Layer67_1.ConstNum = ""
        Layer67_1.ConstOfficeName = ""
        Layer67_1.ConstMail = ""
        Layer67_1.ConstAddress1 = ""
        Layer67_1.ConstAddress2 = ""
        Layer67_1.ConstTel = ""
        Layer67_1.InstallationAddress1 = ""
        Layer67_1.InstallationAddress2 = ""
        Layer67_1.InstallationKana = ""
        Layer67_1.InstallationName = ""
        Layer67_1.InstallationUse = ""
        Layer67_1.EquipmentNote = ""
        Layer67_1.StartDateYear = ""
        Layer67_1.StartDateMonth = ""
        Layer67_1.StartDateDay = ""
        Layer67_1.CompletDateYear = ""
        Layer67_1.CompletDateMonth = ""
        Layer67_1.CompletDateDay = ""
        Layer67_1.SpecDate01Num = ""
        Layer67_1.SpecDate01Year = ""
        Layer67_1.SpecDate01Month = ""
        Layer67_1.SpecDate01Day = ""
        Layer67_1.SpecDate01Name = ""
        Layer67_1.SpecDate02Num = ""
        Layer67_1.SpecDate02Year = ""
        Layer67_1.SpecDate02Month = ""
        Layer67_1.SpecDate02Day = ""
        Layer67_1.SpecDate02Name = ""
        Layer67_1.Note = ""

    End Sub


    ''' <summary>
    ''' Marks menu item n as the only checked one. For example, n = 3 leaves only MenuItem3 checked.
    ''' A value outside 1 to 7, such as 0, falls through the Select Case and leaves every item
    ''' unchecked, which is one way to clear the group.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        ' All seven are unchecked first, so at most one item is ever checked after the call,
        ' whatever state the menu was in before.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        ' Each case matches the number in the item's name, not its position in the menu or in the
        ' field declarations.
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
