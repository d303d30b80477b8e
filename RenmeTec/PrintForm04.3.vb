' Copies the housing record selected by SelectIndex into two print layers, Layer12 and Layer12_1,
' and blanks the fields of a layer when its source view has no matching row. Each layer has its
' own DataView, and both are filtered on HousingID. Only the first matching row is read, through
' small helpers that turn DBNull into "" or 0. The read helpers assign Object cells straight to
' String, Integer and Double, and Option Strict Off is what lets these implicit conversions
' compile. The file also holds clear routines for three layers and a helper that keeps one of
' seven menu items checked.
Option Strict Off
Option Explicit On
Imports C1.Win.C1FlexGrid
Partial Public Class PrintForm04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The seven menu items are declared WithEvents so that event handlers can attach to them with
    ''' Handles clauses. SetMenuItem treats them as one group numbered 1 to 7 by their names, not by
    ''' the order they are declared here.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Needs SelectIndex set to the chosen housing before it is called. Each view's RowFilter is
    ''' overwritten on every call, so the filter from an earlier selection never remains. If several
    ''' rows share the same HousingID, only row 0 is used and the rest are ignored.
    ''' </summary>
    Private Sub PushTable12()

        Dim strFilter As String
        Dim vCnt As Integer

        ' The filter expression is built by string concatenation; for example, a SelectIndex of 42
        ' gives "HousingID = 42", which selects rows whose HousingID column equals 42.
        strFilter = "HousingID = " & SelectIndex

        ' Assigning RowFilter makes the view re-evaluate at once, so the Count read on the next
        ' line already reflects only the matching rows.
        DataView12.RowFilter = strFilter
        vCnt = DataView12.Count
        ' This guard is required because the read helpers index row 0, which does not exist in an
        ' empty view and would throw.
        If vCnt > 0 Then
            ' Each column is read by name, so every name here must exist in the view's table. A
            ' misspelled or renamed column throws at run time instead of failing at compile time.
            Layer12.OwnerKana = ReadDataView12(0,"OwnerKana")
            Layer12.OwnerName = ReadDataView12(0,"OwnerName")
            Layer12.OwnerMail = ReadDataView12(0,"OwnerMail")
            Layer12.OwnerAddress1 = ReadDataView12(0,"OwnerAddress1")
            Layer12.OwnerAddress2 = ReadDataView12(0,"OwnerAddress2")
            Layer12.OwnerTel = ReadDataView12(0,"OwnerTel")
            Layer12.RepreQuolification = ReadDataView12(0,"RepreQuolification")
            Layer12.RepreRegist1 = ReadDataView12(0,"RepreRegist1")
            Layer12.RepreNum1 = ReadDataView12(0,"RepreNum1")
            Layer12.RepreName = ReadDataView12(0,"RepreName")
            Layer12.RepreOffice = ReadDataView12(0,"RepreOffice")
            Layer12.RepreRegist2 = ReadDataView12(0,"RepreRegist2")
            Layer12.RepreNum2 = ReadDataView12(0,"RepreNum2")
            Layer12.RepreOfficeName = ReadDataView12(0,"RepreOfficeName")
            Layer12.RepreMail = ReadDataView12(0,"RepreMail")
            Layer12.RepreAddress1 = ReadDataView12(0,"RepreAddress1")
            Layer12.RepreAddress2 = ReadDataView12(0,"RepreAddress2")
            Layer12.RepreTel = ReadDataView12(0,"RepreTel")
            Layer12.Designer1Quolification = ReadDataView12(0,"Designer1Quolification")
            Layer12.Designer1Regist1 = ReadDataView12(0,"Designer1Regist1")
            Layer12.Designer1Num1 = ReadDataView12(0,"Designer1Num1")
            Layer12.Designer1Name = ReadDataView12(0,"Designer1Name")
            Layer12.Designer1Office = ReadDataView12(0,"Designer1Office")
            Layer12.Designer1Regist2 = ReadDataView12(0,"Designer1Regist2")
            Layer12.Designer1Num2 = ReadDataView12(0,"Designer1Num2")
            Layer12.Designer1OfficeName = ReadDataView12(0,"Designer1OfficeName")
            Layer12.Designer1Mail = ReadDataView12(0,"Designer1Mail")
            Layer12.Designer1Address1 = ReadDataView12(0,"Designer1Address1")
            Layer12.Designer1Address2 = ReadDataView12(0,"Designer1Address2")
            Layer12.Designer1Tel = ReadDataView12(0,"Designer1Tel")
            Layer12.Designer1Books = ReadDataView12(0,"Designer1Books")
            Layer12.Designer2Quolification = ReadDataView12(0,"Designer2Quolification")
            Layer12.Designer2Regist1 = ReadDataView12(0,"Designer2Regist1")
            Layer12.Designer2Num1 = ReadDataView12(0,"Designer2Num1")
            Layer12.Designer2Name = ReadDataView12(0,"Designer2Name")
            Layer12.Designer2Office = ReadDataView12(0,"Designer2Office")
            Layer12.Designer2Regist2 = ReadDataView12(0,"Designer2Regist2")
            Layer12.Designer2Num2 = ReadDataView12(0,"Designer2Num2")
            Layer12.Designer2OfficeName = ReadDataView12(0,"Designer2OfficeName")
            Layer12.Designer2Mail = ReadDataView12(0,"Designer2Mail")
            Layer12.Designer2Address1 = ReadDataView12(0,"Designer2Address1")
            Layer12.Designer2Address2 = ReadDataView12(0,"Designer2Address2")
            Layer12.Designer2Tel = ReadDataView12(0,"Designer2Tel")
            Layer12.Designer2Books = ReadDataView12(0,"Designer2Books")
            Layer12.Designer3Quolification = ReadDataView12(0,"Designer3Quolification")
            Layer12.Designer3Regist1 = ReadDataView12(0,"Designer3Regist1")
            Layer12.Designer3Num1 = ReadDataView12(0,"Designer3Num1")
            Layer12.Designer3Name = ReadDataView12(0,"Designer3Name")
            Layer12.Designer3Office = ReadDataView12(0,"Designer3Office")
            Layer12.Designer3Regist2 = ReadDataView12(0,"Designer3Regist2")
            Layer12.Designer3Num2 = ReadDataView12(0,"Designer3Num2")
            Layer12.Designer3OfficeName = ReadDataView12(0,"Designer3OfficeName")
            Layer12.Designer3Mail = ReadDataView12(0,"Designer3Mail")
            Layer12.Designer3Address1 = ReadDataView12(0,"Designer3Address1")
            Layer12.Designer3Address2 = ReadDataView12(0,"Designer3Address2")
            Layer12.Designer3Tel = ReadDataView12(0,"Designer3Tel")
            Layer12.Designer3Books = ReadDataView12(0,"Designer3Books")
            Layer12.Designer4Quolification = ReadDataView12(0,"Designer4Quolification")
            Layer12.Designer4Regist1 = ReadDataView12(0,"Designer4Regist1")
            Layer12.Designer4Num1 = ReadDataView12(0,"Designer4Num1")
            Layer12.Designer4Name = ReadDataView12(0,"Designer4Name")
            Layer12.Designer4Office = ReadDataView12(0,"Designer4Office")
            Layer12.Designer4Regist2 = ReadDataView12(0,"Designer4Regist2")
            Layer12.Designer4Num2 = ReadDataView12(0,"Designer4Num2")
            Layer12.Designer4OfficeName = ReadDataView12(0,"Designer4OfficeName")
            Layer12.Designer4Mail = ReadDataView12(0,"Designer4Mail")
            Layer12.Designer4Address1 = ReadDataView12(0,"Designer4Address1")
            Layer12.Designer4Address2 = ReadDataView12(0,"Designer4Address2")
            Layer12.Designer4Tel = ReadDataView12(0,"Designer4Tel")
            Layer12.Designer4Books = ReadDataView12(0,"Designer4Books")
        Else
            ' Without this clear, the previous housing's owner, representative and designer values
            ' would stay in Layer12 and be printed for a record that has none.
            Call Layer12Clear()
        End If
        ' The same filter string is applied to the second view, which therefore also needs a
        ' HousingID column. The two views are filtered independently, so one layer can be filled
        ' while the other is cleared.
        strFilter = "HousingID = " & SelectIndex

        DataView12_1.RowFilter = strFilter
        vCnt = DataView12_1.Count
        If vCnt > 0 Then
            Layer12_1.ConstName = ReadDataView12_1(0,"ConstName")
            Layer12_1.ConstRegist = ReadDataView12_1(0,"ConstRegist")
            Layer12_1.ConstNum = ReadDataView12_1(0,"ConstNum")
            Layer12_1.ConstOfficeName = ReadDataView12_1(0,"ConstOfficeName")
            Layer12_1.ConstMail = ReadDataView12_1(0,"ConstMail")
            Layer12_1.ConstAddress1 = ReadDataView12_1(0,"ConstAddress1")
            Layer12_1.ConstAddress2 = ReadDataView12_1(0,"ConstAddress2")
            Layer12_1.ConstTel = ReadDataView12_1(0,"ConstTel")
            Layer12_1.SiteAddress11 = ReadDataView12_1(0,"SiteAddress11")
            Layer12_1.SiteAddress12 = ReadDataView12_1(0,"SiteAddress12")
            Layer12_1.SiteAddress21 = ReadDataView12_1(0,"SiteAddress21")
            Layer12_1.SiteAddress22 = ReadDataView12_1(0,"SiteAddress22")
            Layer12_1.StructureNumber = ReadDataView12_1(0,"StructureNumber")
            Layer12_1.StructureKind = ReadDataView12_1(0,"StructureKind")
            Layer12_1.StructureKindName = ReadDataView12_1(0,"StructureKindName")
            ' StructureHeight uses the Double reader and StructureConst1 the Integer reader, so a
            ' null in either becomes 0 instead of "". This matches the 0 that Layer12_1Clear
            ' writes to the same two fields.
            Layer12_1.StructureHeight = ReadDataView12_1dbl(0,"StructureHeight")
            Layer12_1.StructureStructure = ReadDataView12_1(0,"StructureStructure")
            Layer12_1.StructureConst1 = ReadDataView12_1int(0,"StructureConst1")
            Layer12_1.StructureConst2 = ReadDataView12_1(0,"StructureConst2")
            Layer12_1.StructureOther = ReadDataView12_1(0,"StructureOther")
            Layer12_1.StartDateYear = ReadDataView12_1(0,"StartDateYear")
            Layer12_1.StartDateMonth = ReadDataView12_1(0,"StartDateMonth")
            Layer12_1.StartDateDay = ReadDataView12_1(0,"StartDateDay")
            Layer12_1.CompletDateYear = ReadDataView12_1(0,"CompletDateYear")
            Layer12_1.CompletDateMonth = ReadDataView12_1(0,"CompletDateMonth")
            Layer12_1.CompletDateDay = ReadDataView12_1(0,"CompletDateDay")
            Layer12_1.SpecDate01Num = ReadDataView12_1(0,"SpecDate01Num")
            Layer12_1.SpecDate01Year = ReadDataView12_1(0,"SpecDate01Year")
            Layer12_1.SpecDate01Month = ReadDataView12_1(0,"SpecDate01Month")
            Layer12_1.SpecDate01Day = ReadDataView12_1(0,"SpecDate01Day")
            Layer12_1.SpecDate01Name = ReadDataView12_1(0,"SpecDate01Name")
            Layer12_1.SpecDate02Num = ReadDataView12_1(0,"SpecDate02Num")
            Layer12_1.SpecDate02Year = ReadDataView12_1(0,"SpecDate02Year")
            Layer12_1.SpecDate02Month = ReadDataView12_1(0,"SpecDate02Month")
            Layer12_1.SpecDate02Day = ReadDataView12_1(0,"SpecDate02Day")
            Layer12_1.SpecDate02Name = ReadDataView12_1(0,"SpecDate02Name")
            Layer12_1.Note = ReadDataView12_1(0,"Note")
        Else
            ' Blanks every Layer12_1 field so no construction, site or date data from the
            ' previously selected housing remains.
            Call Layer12_1Clear()
        End If
    End Sub
    ''' <summary>
    ''' Returns the cell at row rn and column itm as a string, with DBNull mapped to "". A non-null
    ''' value is converted implicitly; for example, a numeric 5 becomes "5". An rn outside the
    ''' filtered view or an unknown itm raises an exception to the caller.
    ''' </summary>
    Private Function ReadDataView12(ByVal rn As Integer,ByVal itm As String) As String

        ' DBNull has to be tested before assignment, because converting DBNull.Value to String
        ' throws InvalidCastException instead of giving an empty string.
        If IsDBNull(DataView12.Item(rn).Item(itm)) Then
            ReadDataView12 = ""
        Else
            ReadDataView12 = DataView12.Item(rn).Item(itm)
        End If

    End Function

    ''' <summary>
    ''' Works the same way as ReadDataView12 but reads DataView12_1, so it depends on the filter
    ''' that PushTable12 last applied to that view.
    ''' </summary>
    Private Function ReadDataView12_1(ByVal rn As Integer,ByVal itm As String) As String

        If IsDBNull(DataView12_1.Item(rn).Item(itm)) Then
            ReadDataView12_1 = ""
        Else
            ReadDataView12_1 = DataView12_1.Item(rn).Item(itm)
        End If

    End Function

    ''' <summary>
    ''' Maps DBNull to 0 and otherwise converts the cell to Integer by Visual Basic's implicit
    ''' conversion. A fractional value is rounded to even (for example, 2.5 gives 2 and 3.5 gives
    ''' 4), and a non-numeric string throws InvalidCastException.
    ''' </summary>
    Private Function ReadDataView12_1int(ByVal rn As Integer,ByVal itm As String) As integer

        If IsDBNull(DataView12_1.Item(rn).Item(itm)) Then
            ReadDataView12_1int = 0
        Else
            ReadDataView12_1int = DataView12_1.Item(rn).Item(itm)
        End If

    End Function

    ''' <summary>
    ''' Maps DBNull to 0.0 and otherwise converts the cell to Double implicitly. A numeric string
    ''' such as "12.5" converts, while text that cannot be parsed throws.
    ''' </summary>
    Private Function ReadDataView12_1dbl(ByVal rn As Integer,ByVal itm As String) As Double

        If IsDBNull(DataView12_1.Item(rn).Item(itm)) Then
            ReadDataView12_1dbl = 0
        Else
            ReadDataView12_1dbl = DataView12_1.Item(rn).Item(itm)
        End If

    End Function

    ''' <summary>
    ''' Resets the six Layer11 fields to empty strings, so that layer prints blank rather than
    ''' carrying values left from earlier use.
    ''' </summary>
    Private Sub Layer11Clear()

        Layer11.Director = ""
        Layer11.PassesYear = ""
        Layer11.PassesMonth = ""
        Layer11.PassesDay = ""
        Layer11.Applicant = ""
        Layer11.Applicant2 = ""

    End Sub

    ''' <summary>
    ''' Blanks the same fields that PushTable12 fills from DataView12, which is the fallback when no
    ''' row matches. Any field added to the copy block must also be added here, or it keeps its old
    ''' value whenever the record is missing.
    ''' </summary>
    Private Sub Layer12Clear()

        Layer12.OwnerKana = ""
        Layer12.OwnerName = ""
        Layer12.OwnerMail = ""
        Layer12.OwnerAddress1 = ""
        Layer12.OwnerAddress2 = ""
        Layer12.OwnerTel = ""
        Layer12.RepreQuolification = ""
        Layer12.RepreRegist1 = ""
        Layer12.RepreNum1 = ""
        Layer12.RepreName = ""
        Layer12.RepreOffice = ""
        Layer12.RepreRegist2 = ""
        Layer12.RepreNum2 = ""
        Layer12.RepreOfficeName = ""
        Layer12.RepreMail = ""
        Layer12.RepreAddress1 = ""
        Layer12.RepreAddress2 = ""
        Layer12.RepreTel = ""
        Layer12.Designer1Quolification = ""
        Layer12.Designer1Regist1 = ""
        Layer12.Designer1Num1 = ""
        Layer12.Designer1Name = ""
        Layer12.Designer1Office = ""
        Layer12.Designer1Regist2 = ""
        Layer12.Designer1Num2 = ""
        Layer12.Designer1OfficeName = ""
        Layer12.Designer1Mail = ""
        Layer12.Designer1Address1 = ""
        Layer12.Designer1Address2 = ""
        Layer12.Designer1Tel = ""
        Layer12.Designer1Books = ""
        Layer12.Designer2Quolification = ""
        Layer12.Designer2Regist1 = ""
        Layer12.Designer2Num1 = ""
        Layer12.Designer2Name = ""
        Layer12.Designer2Office = ""
        Layer12.Designer2Regist2 = ""
        Layer12.Designer2Num2 = ""
        Layer12.Designer2OfficeName = ""
        Layer12.Designer2Mail = ""
        Layer12.Designer2Address1 = ""
        Layer12.Designer2Address2 = ""
        Layer12.Designer2Tel = ""
        Layer12.Designer2Books = ""
        Layer12.Designer3Quolification = ""
        Layer12.Designer3Regist1 = ""
        Layer12.Designer3Num1 = ""
        Layer12.Designer3Name = ""
        Layer12.Designer3Office = ""
        Layer12.Designer3Regist2 = ""
        Layer12.Designer3Num2 = ""
        Layer12.Designer3OfficeName = ""
        Layer12.Designer3Mail = ""
        Layer12.Designer3Address1 = ""
        Layer12.Designer3Address2 = ""
        Layer12.Designer3Tel = ""
        Layer12.Designer3Books = ""
        Layer12.Designer4Quolification = ""
        Layer12.Designer4Regist1 = ""
        Layer12.Designer4Num1 = ""
        Layer12.Designer4Name = ""
        Layer12.Designer4Office = ""
        Layer12.Designer4Regist2 = ""
        Layer12.Designer4Num2 = ""
        Layer12.Designer4OfficeName = ""
        Layer12.Designer4Mail = ""
        Layer12.Designer4Address1 = ""
        Layer12.Designer4Address2 = ""
        Layer12.Designer4Tel = ""
        Layer12.Designer4Books = ""

    End Sub
    ''' <summary>
    ''' Holds the Layer12_1 counterpart of the fallback. StructureHeight and StructureConst1 are set
    ''' to 0 and all other fields to "", matching the types that the read helpers return for the
    ''' same fields.
    ''' </summary>
    Private Sub Layer12_1Clear()

        Layer12_1.ConstName = ""
        Layer12_1.ConstRegist = ""
        Layer12_1.ConstNum = ""
        Layer12_1.ConstOfficeName = ""
        Layer12_1.ConstMail = ""
        Layer12_1.ConstAddress1 = ""
        Layer12_1.ConstAddress2 = ""
        Layer12_1.ConstTel = ""
        Layer12_1.SiteAddress11 = ""
        Layer12_1.SiteAddress12 = ""
        Layer12_1.SiteAddress21 = ""
        Layer12_1.SiteAddress22 = ""
        Layer12_1.StructureNumber = ""
        Layer12_1.StructureKind = ""
        Layer12_1.StructureKindName = ""
        Layer12_1.StructureHeight = 0
        Layer12_1.StructureStructure = ""
        Layer12_1.StructureConst1 = 0
        Layer12_1.StructureConst2 = ""
        Layer12_1.StructureOther = ""
        Layer12_1.StartDateYear = ""
        Layer12_1.StartDateMonth = ""
        Layer12_1.StartDateDay = ""
        Layer12_1.CompletDateYear = ""
        Layer12_1.CompletDateMonth = ""
        Layer12_1.CompletDateDay = ""
        Layer12_1.SpecDate01Num = ""
        Layer12_1.SpecDate01Year = ""
        Layer12_1.SpecDate01Month = ""
        Layer12_1.SpecDate01Day = ""
        Layer12_1.SpecDate01Name = ""
        Layer12_1.SpecDate02Num = ""
        Layer12_1.SpecDate02Year = ""
        Layer12_1.SpecDate02Month = ""
        Layer12_1.SpecDate02Day = ""
        Layer12_1.SpecDate02Name = ""
        Layer12_1.Note = ""

    End Sub

    ''' <summary>
    ''' Gives the seven menu items radio-style behaviour: the item whose number equals n ends up
    ''' checked and all others unchecked. Any n outside 1 to 7, such as 0, leaves every item
    ''' unchecked.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        ' Clearing all seven items first guarantees that at most one stays checked after the
        ' Select Case, whichever item was checked before.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False
        ' For example, n = 3 passes over Cases 1 and 2, checks MenuItem3, and leaves the other six
        ' as cleared above.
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
