' Loads the record for the currently selected housing ID from three data views into the Layer17,
' Layer12 and Layer12_1 objects, and keeps at most one of seven menu items checked. The caller
' sets SelectIndex and calls PushTable17 or PushTable12. Each of these sets a RowFilter on its
' shared data view and copies row 0 field by field through a ReadDataView helper, which turns
' database nulls into an empty string or zero. When no row matches, the matching LayerClear
' routine resets every field instead. Option Strict Off is required here, because the helpers
' assign Object values straight to String, Integer and Double results.
Option Strict Off
Option Explicit On

Partial Public Class PrintForm12

    Inherits System.Windows.Forms.Form
#Region "Windowsフォーム デザイナによって生成されたコード "

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these items' events. SetMenuItem treats all seven as
    ''' one group in which at most one item is checked.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem

#End Region


#Region "   315連続フォームテーブル取得（２層目用）"
    ''' <summary>
    ''' Fills Layer17 from the first DataView17 row whose HousingID equals SelectIndex. With no
    ''' match, it calls Layer17Clear so values from a previously selected record do not stay on the
    ''' form.
    ''' </summary>
    Private Sub PushTable17()
        Dim Fil As String
        ' The number is concatenated into the filter text, so a SelectIndex of 42 gives the filter
        ' "HousingID = 42". The filter stays on DataView17 after this method returns, so later
        ' reads of the view see only matching rows.
        Fil = "HousingID = " & SelectIndex
        DataView17.RowFilter = Fil
        Dim MaxCnt As Integer
        MaxCnt = DataView17.Count
        ' Without this guard, reading Item(0) on an empty filtered view would fail, so the empty
        ' case goes to the clear routine.
        If MaxCnt > 0 Then
            ' Only row 0 is read. If several rows share the HousingID, the rows after the first
            ' are ignored.
            Layer17.Director = ReadDataView17(0, "Director")
            Layer17.PassesYear = ReadDataView17(0, "PassesYear")
            Layer17.PassesMonth = ReadDataView17(0, "PassesMonth")
            Layer17.PassesDay = ReadDataView17(0, "PassesDay")
            Layer17.Applicant = ReadDataView17(0, "Applicant")

            Layer17.Applicant2 = ReadDataView17(0, "Applicant2")
            '担保情報
            Layer17.BondNumber = ReadDataView17(0, "BondNumber")
            ' Year, month and day are stored as three separate strings and copied as-is, with no
            ' date validation. A null part simply becomes an empty string.
            Layer17.BondDateYear = ReadDataView17(0, "BondDateYear")
            Layer17.BondDateMonth = ReadDataView17(0, "BondDateMonth")
            Layer17.BondDateDay = ReadDataView17(0, "BondDateDay")

            Layer17.BonderName = ReadDataView17(0, "BonderName")
            Layer17.BondNote = ReadDataView17(0, "BondNote")

        Else
            'Layer17クリア
            Layer17Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in DataView17 as a String, or an empty string for DBNull. The
    ''' row index must be within the filtered view's count, and itm must be a column of the view.
    ''' </summary>
    Private Function ReadDataView17(ByVal rn As Integer, ByVal itm As String) As String
        ' The DBNull test is needed because assigning DBNull to a String would raise an invalid
        ' cast rather than give an empty value.
        If IsDBNull(DataView17.Item(rn).Item(itm)) = True Then
            ReadDataView17 = ""
        Else
            ' The Object value is converted implicitly to String, which works only because Option
            ' Strict is Off.
            ReadDataView17 = DataView17.Item(rn).Item(itm)
        End If
    End Function


    ''' <summary>
    ''' Fills two layers for the same SelectIndex. Layer12 comes from DataView12, and Layer12_1
    ''' comes from DataView12_1. Each layer is filled from its own row 0 or cleared independently,
    ''' so one can hold data while the other is empty.
    ''' </summary>
    Private Sub PushTable12()
        Dim Fil As String

        ' Same filter form as PushTable17. A SelectIndex of 7 restricts DataView12 to rows with
        ' HousingID = 7.
        Fil = "HousingID = " & SelectIndex
        DataView12.RowFilter = Fil
        Dim MaxCnt As Integer
        MaxCnt = DataView12.Count
        ' This guard is checked only for DataView12. The Layer12_1 half below performs its own
        ' count check.
        If MaxCnt > 0 Then
            ' All Layer12 fields are strings read through ReadDataView12, so any null column shows
            ' as an empty string.
            Layer12.OwnerKana = ReadDataView12(0, "OwnerKana")
            Layer12.OwnerName = ReadDataView12(0, "OwnerName")
            Layer12.OwnerMail = ReadDataView12(0, "OwnerMail")
            Layer12.OwnerAddress1 = ReadDataView12(0, "OwnerAddress1")
            Layer12.OwnerAddress2 = ReadDataView12(0, "OwnerAddress2")
            Layer12.OwnerTel = ReadDataView12(0, "OwnerTel")

            Layer12.RepreQuolification = ReadDataView12(0, "RepreQuolification")
            Layer12.RepreRegist1 = ReadDataView12(0, "RepreRegist1")
            Layer12.RepreNum1 = ReadDataView12(0, "RepreNum1")
            Layer12.RepreName = ReadDataView12(0, "RepreName")
            Layer12.RepreOffice = ReadDataView12(0, "RepreOffice")
            Layer12.RepreRegist2 = ReadDataView12(0, "RepreRegist2")
            Layer12.RepreNum2 = ReadDataView12(0, "RepreNum2")
            Layer12.RepreOfficeName = ReadDataView12(0, "RepreOfficeName")
            Layer12.RepreMail = ReadDataView12(0, "RepreMail")
            Layer12.RepreAddress1 = ReadDataView12(0, "RepreAddress1")
            Layer12.RepreAddress2 = ReadDataView12(0, "RepreAddress2")
            Layer12.RepreTel = ReadDataView12(0, "RepreTel")

            ' Designers 1 to 4 each copy the same thirteen fields in the same order. A field added
            ' to one block needs the matching column, a matching line in each other designer
            ' block, and a line in Layer12Clear.
            Layer12.Designer1Quolification = ReadDataView12(0, "Designer1Quolification")
            Layer12.Designer1Regist1 = ReadDataView12(0, "Designer1Regist1")
            Layer12.Designer1Num1 = ReadDataView12(0, "Designer1Num1")
            Layer12.Designer1Name = ReadDataView12(0, "Designer1Name")
            Layer12.Designer1Office = ReadDataView12(0, "Designer1Office")
            Layer12.Designer1Regist2 = ReadDataView12(0, "Designer1Regist2")
            Layer12.Designer1Num2 = ReadDataView12(0, "Designer1Num2")
            Layer12.Designer1OfficeName = ReadDataView12(0, "Designer1OfficeName")
            Layer12.Designer1Mail = ReadDataView12(0, "Designer1Mail")
            Layer12.Designer1Address1 = ReadDataView12(0, "Designer1Address1")
            Layer12.Designer1Address2 = ReadDataView12(0, "Designer1Address2")
            Layer12.Designer1Tel = ReadDataView12(0, "Designer1Tel")
            Layer12.Designer1Books = ReadDataView12(0, "Designer1Books")


            Layer12.Designer2Quolification = ReadDataView12(0, "Designer2Quolification")
            Layer12.Designer2Regist1 = ReadDataView12(0, "Designer2Regist1")
            Layer12.Designer2Num1 = ReadDataView12(0, "Designer2Num1")
            Layer12.Designer2Name = ReadDataView12(0, "Designer2Name")
            Layer12.Designer2Office = ReadDataView12(0, "Designer2Office")
            Layer12.Designer2Regist2 = ReadDataView12(0, "Designer2Regist2")
            Layer12.Designer2Num2 = ReadDataView12(0, "Designer2Num2")
            Layer12.Designer2OfficeName = ReadDataView12(0, "Designer2OfficeName")
            Layer12.Designer2Mail = ReadDataView12(0, "Designer2Mail")
            Layer12.Designer2Address1 = ReadDataView12(0, "Designer2Address1")
            Layer12.Designer2Address2 = ReadDataView12(0, "Designer2Address2")
            Layer12.Designer2Tel = ReadDataView12(0, "Designer2Tel")
            Layer12.Designer2Books = ReadDataView12(0, "Designer2Books")


            Layer12.Designer3Quolification = ReadDataView12(0, "Designer3Quolification")
            Layer12.Designer3Regist1 = ReadDataView12(0, "Designer3Regist1")
            Layer12.Designer3Num1 = ReadDataView12(0, "Designer3Num1")
            Layer12.Designer3Name = ReadDataView12(0, "Designer3Name")
            Layer12.Designer3Office = ReadDataView12(0, "Designer3Office")
            Layer12.Designer3Regist2 = ReadDataView12(0, "Designer3Regist2")
            Layer12.Designer3Num2 = ReadDataView12(0, "Designer3Num2")
            Layer12.Designer3OfficeName = ReadDataView12(0, "Designer3OfficeName")
            Layer12.Designer3Mail = ReadDataView12(0, "Designer3Mail")
            Layer12.Designer3Address1 = ReadDataView12(0, "Designer3Address1")
            Layer12.Designer3Address2 = ReadDataView12(0, "Designer3Address2")
            Layer12.Designer3Tel = ReadDataView12(0, "Designer3Tel")
            Layer12.Designer3Books = ReadDataView12(0, "Designer3Books")


            Layer12.Designer4Quolification = ReadDataView12(0, "Designer4Quolification")
            Layer12.Designer4Regist1 = ReadDataView12(0, "Designer4Regist1")
            Layer12.Designer4Num1 = ReadDataView12(0, "Designer4Num1")
            Layer12.Designer4Name = ReadDataView12(0, "Designer4Name")
            Layer12.Designer4Office = ReadDataView12(0, "Designer4Office")
            Layer12.Designer4Regist2 = ReadDataView12(0, "Designer4Regist2")
            Layer12.Designer4Num2 = ReadDataView12(0, "Designer4Num2")
            Layer12.Designer4OfficeName = ReadDataView12(0, "Designer4OfficeName")
            Layer12.Designer4Mail = ReadDataView12(0, "Designer4Mail")
            Layer12.Designer4Address1 = ReadDataView12(0, "Designer4Address1")
            Layer12.Designer4Address2 = ReadDataView12(0, "Designer4Address2")
            Layer12.Designer4Tel = ReadDataView12(0, "Designer4Tel")
            Layer12.Designer4Books = ReadDataView12(0, "Designer4Books")

        Else
            'Layer12クリア
            Layer12Clear()

        End If

        ' This rebuilds the same filter text for the second view. The Layer12_1 section runs
        ' whether or not a Layer12 row was found.
        Fil = "HousingID = " & SelectIndex
        DataView12_1.RowFilter = Fil
        MaxCnt = DataView12_1.Count
        ' A missing row here clears only Layer12_1, and leaves whatever the first half wrote to
        ' Layer12.
        If MaxCnt > 0 Then

            Layer12_1.ConstName = ReadDataView12_1(0, "ConstName")
            Layer12_1.ConstRegist = ReadDataView12_1(0, "ConstRegist")
            Layer12_1.ConstNum = ReadDataView12_1(0, "ConstNum")
            Layer12_1.ConstOfficeName = ReadDataView12_1(0, "ConstOfficeName")
            Layer12_1.ConstMail = ReadDataView12_1(0, "ConstMail")
            Layer12_1.ConstAddress1 = ReadDataView12_1(0, "ConstAddress1")
            Layer12_1.ConstAddress2 = ReadDataView12_1(0, "ConstAddress2")
            Layer12_1.ConstTel = ReadDataView12_1(0, "ConstTel")

            Layer12_1.SiteAddress11 = ReadDataView12_1(0, "SiteAddress11")
            Layer12_1.SiteAddress12 = ReadDataView12_1(0, "SiteAddress12")
            Layer12_1.SiteAddress21 = ReadDataView12_1(0, "SiteAddress21")
            Layer12_1.SiteAddress22 = ReadDataView12_1(0, "SiteAddress22")


            Layer12_1.StructureNumber = ReadDataView12_1(0, "StructureNumber")
            Layer12_1.StructureKind = ReadDataView12_1(0, "StructureKind")
            Layer12_1.StructureKindName = ReadDataView12_1(0, "StructureKindName")
            ' StructureHeight is the only field read as Double and StructureConst1 the only one
            ' read as Integer. A null in either becomes 0 rather than an empty string.
            Layer12_1.StructureHeight = ReadDataView12_1dbl(0, "StructureHeight")
            Layer12_1.StructureStructure = ReadDataView12_1(0, "StructureStructure")
            Layer12_1.StructureConst1 = ReadDataView12_1int(0, "StructureConst1")
            Layer12_1.StructureConst2 = ReadDataView12_1(0, "StructureConst2")
            Layer12_1.StructureOther = ReadDataView12_1(0, "StructureOther")

            Layer12_1.StartDateYear = ReadDataView12_1(0, "StartDateYear")
            Layer12_1.StartDateMonth = ReadDataView12_1(0, "StartDateMonth")
            Layer12_1.StartDateDay = ReadDataView12_1(0, "StartDateDay")
            Layer12_1.CompletDateYear = ReadDataView12_1(0, "CompletDateYear")
            Layer12_1.CompletDateMonth = ReadDataView12_1(0, "CompletDateMonth")
            Layer12_1.CompletDateDay = ReadDataView12_1(0, "CompletDateDay")

            ' Both SpecDate groups follow the same five-field pattern of number, year, month, day
            ' and name, all kept as strings.
            Layer12_1.SpecDate01Num = ReadDataView12_1(0, "SpecDate01Num")
            Layer12_1.SpecDate01Year = ReadDataView12_1(0, "SpecDate01Year")
            Layer12_1.SpecDate01Month = ReadDataView12_1(0, "SpecDate01Month")
            Layer12_1.SpecDate01Day = ReadDataView12_1(0, "SpecDate01Day")
            Layer12_1.SpecDate01Name = ReadDataView12_1(0, "SpecDate01Name")

            Layer12_1.SpecDate02Num = ReadDataView12_1(0, "SpecDate02Num")
            Layer12_1.SpecDate02Year = ReadDataView12_1(0, "SpecDate02Year")
            Layer12_1.SpecDate02Month = ReadDataView12_1(0, "SpecDate02Month")
            Layer12_1.SpecDate02Day = ReadDataView12_1(0, "SpecDate02Day")
            Layer12_1.SpecDate02Name = ReadDataView12_1(0, "SpecDate02Name")

            Layer12_1.Note = ReadDataView12_1(0, "Note")

        Else
            'Layer12_1クリア
            Layer12_1Clear()
        End If

    End Sub

    ''' <summary>
    ''' Same null-to-empty rule as ReadDataView17, but it reads DataView12, so its rows depend on
    ''' the filter PushTable12 set.
    ''' </summary>
    Private Function ReadDataView12(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView12.Item(rn).Item(itm)) = True Then
            ReadDataView12 = ""
        Else
            ReadDataView12 = DataView12.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' String reader for DataView12_1. Row rn must lie within the count of the filtered view.
    ''' </summary>
    Private Function ReadDataView12_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView12_1.Item(rn).Item(itm)) = True Then
            ReadDataView12_1 = ""
        Else
            ReadDataView12_1 = DataView12_1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Integer reader: DBNull gives 0. Any other value goes through VB's implicit Object-to-Integer
    ''' conversion. A stored 2.5 would become 2 and 3.5 would become 4, because halves round to
    ''' even. A value that cannot convert raises an invalid cast error.
    ''' </summary>
    Private Function ReadDataView12_1int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView12_1.Item(rn).Item(itm)) = True Then
            ReadDataView12_1int = 0
        Else
            ReadDataView12_1int = DataView12_1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Double reader: DBNull gives 0. As a result, a null height and a stored height of 0 look the
    ''' same to code that reads Layer12_1 afterwards.
    ''' </summary>
    Private Function ReadDataView12_1dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView12_1.Item(rn).Item(itm)) = True Then
            ReadDataView12_1dbl = 0
        Else
            ReadDataView12_1dbl = DataView12_1.Item(rn).Item(itm)
        End If
    End Function

#End Region

#Region "    各層クリア"
    ''' <summary>
    ''' Resets every field that PushTable17 writes, in the same order. A field added to PushTable17
    ''' needs a line here too, or the old record's value survives when no row matches.
    ''' </summary>
    Private Sub Layer17Clear()
        Layer17.Director = ""
        Layer17.PassesYear = ""
        Layer17.PassesMonth = ""
        Layer17.PassesDay = ""
        Layer17.Applicant = ""
        Layer17.Applicant2 = ""
        Layer17.BondNumber = ""
        Layer17.BondDateYear = ""
        Layer17.BondDateMonth = ""
        Layer17.BondDateDay = ""
        Layer17.BonderName = ""
        Layer17.BondNote = ""
    End Sub

    ''' <summary>
    ''' Mirrors the Layer12 half of PushTable12 exactly: owner, representative, and designers 1 to
    ''' 4. Every field becomes an empty string, since all of them are strings.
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
    ''' Mirrors the Layer12_1 half of PushTable12. The fields read with the numeric helpers are
    ''' reset to 0 here rather than to an empty string.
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
        ' A value of 0 matches what ReadDataView12_1dbl returns for a null height, so a cleared
        ' layer and a null column give the same result.
        Layer12_1.StructureHeight = 0
        Layer12_1.StructureStructure = ""
        ' A value of 0 matches ReadDataView12_1int's result for a null StructureConst1.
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

#End Region

#Region "     メニューセット（２層目専用）"

    ''' <summary>
    ''' Checks exactly the menu item whose number equals n, after first unchecking all seven. The
    ''' group therefore never ends up with two checked items, whatever was checked before.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        '全てのメニューをUnCheckに
        Me.MenuItem1.Checked = False
        Me.MenuItem2.Checked = False
        Me.MenuItem3.Checked = False
        Me.MenuItem4.Checked = False
        Me.MenuItem5.Checked = False
        Me.MenuItem6.Checked = False
        Me.MenuItem7.Checked = False


        ' Any n outside 1 to 7, such as 0 or 8, matches no case and leaves all seven unchecked.
        ' With n = 3, only MenuItem3 ends up checked.
        Select Case n
            Case 1
                Me.MenuItem1.Checked = True
            Case 2
                Me.MenuItem2.Checked = True
            Case 3
                Me.MenuItem3.Checked = True
            Case 4
                Me.MenuItem4.Checked = True
            Case 5
                Me.MenuItem5.Checked = True
            Case 6
                Me.MenuItem6.Checked = True
            Case 7
                Me.MenuItem7.Checked = True

        End Select

    End Sub

#End Region


End Class
