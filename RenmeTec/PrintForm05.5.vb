' Loads the record for the currently selected housing ID from two filtered data views into the
' Layer14 and Layer14_1 holders, and keeps the menu check marks in step. PushTable14 first sets
' each view's RowFilter from SelectIndex. It then copies row 0 field by field through small reader
' functions, which turn database nulls into empty strings or zeros. While reading the second view
' it also fills the ConstArea and Constnum arrays, with each pair of values at indexes 0 and 1 and
' their total at index 2. When a view has no matching row, the matching clear routine resets its
' holder. SetMenuItem unchecks every menu item and then checks the one whose number is passed.
Partial Public Class PrintForm05
    Inherits System.Windows.Forms.Form

#Region "データ読み込み"
    '---------------------------------------------------------------------
    '	機能：データテーブルから申請者他・申請対象建物他を読み込む
    '	戻値：なし
    '	備考：
    '---------------------------------------------------------------------
    Private Sub PushTable14()

        '申請者他
        Dim strFilter As String
        ' The filter is built by plain concatenation, so SelectIndex 12 gives "HousingID = 12", a
        ' numeric comparison with no quoting. Setting RowFilter replaces any earlier filter on the
        ' view, so Count and every Item(0) read below see only rows for this ID.
        strFilter = "HousingID = " & CType(SelectIndex, String)
        DataView14.RowFilter = strFilter
        ' Only row 0 is ever read; if several rows share the HousingID, the others are ignored.
        Dim n As Integer = DataView14.Count
        If n > 0 Then
            ' Each ReadDataView14 call indexes the already filtered view again. A null column
            ' arrives here as an empty string, so every Layer14 field is always a string after
            ' this branch.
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
            ' With no matching row, the holder is reset so that values from the previously
            ' selected ID are not left behind for printing.
            Call Layer14Clear()

        End If

        '-----------------------------------------------------------------------
        '申請対象建物他
        strFilter = "HousingID = " & CType(SelectIndex, String)
        ' The second view gets the same HousingID filter independently, so one view can have a row
        ' while the other does not; each branch is decided on its own Count.
        DataView14_1.RowFilter = strFilter
        n = DataView14_1.Count
        ' As above, a missing row leads to Layer14_1Clear rather than reads. Reading Item(0) on an
        ' empty filtered view would fail, so this Count check must stay ahead of the reads.
        If n > 0 Then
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
            ' The height and area columns go through the Double reader and the count columns
            ' through the Integer reader, so a null becomes 0 rather than an empty string.
            ' Layer14_1Clear uses the same numeric or string split.
            Layer14_1.StructureHeight = ReadDataView14_1dbl(0, "StructureHeight")
            Layer14_1.StructureConst1 = ReadDataView14_1int(0, "StructureConst1")
            Layer14_1.StructureConst2 = ReadDataView14_1(0, "StructureConst2")
            Layer14_1.StructureArea1 = ReadDataView14_1dbl(0, "StructureArea1")
            ' ConstArea(0) and ConstArea(1) take the two areas, and ConstArea(2) takes their sum
            ' after both are read. For example, 80.5 and 40.25 give 120.75. A null area counts as
            ' 0, so the total then equals the other value.
            ConstArea(0) = Layer14_1.StructureArea1
            Layer14_1.StructureArea2 = ReadDataView14_1dbl(0, "StructureArea2")
            ConstArea(1) = Layer14_1.StructureArea2
            ConstArea(2) = ConstArea(0) + ConstArea(1)
            Layer14_1.StructureNum1 = ReadDataView14_1int(0, "StructureNum1")
            ' Constnum follows the same layout as ConstArea: for example, 3 and 2 give Constnum(2)
            ' = 5. The sum line must come after both reads, or it would add a stale index 1.
            Constnum(0) = Layer14_1.StructureNum1
            Layer14_1.StructureNum2 = ReadDataView14_1int(0, "StructureNum2")
            Constnum(1) = Layer14_1.StructureNum2
            Constnum(2) = Constnum(0) + Constnum(1)
            Layer14_1.StructureOther = ReadDataView14_1(0, "StructureOther")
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
            ' Layer14_1Clear does not touch ConstArea or Constnum, so when no row matches, those
            ' arrays keep whatever the last successful read put there.
            Call Layer14_1Clear()

        End If

    End Sub

    '-----------------------------------------------------------------
    '	機能：テーブルから読み込むデータのnullをチェックする
    '	引数：rn As Integer	: レコード番号
    '	　　：itm As String	: フィールド名
    '	戻値：String(文字列)
    '	備考：
    '-----------------------------------------------------------------
    Private Function ReadDataView14(ByVal rn As Integer, ByVal itm As String) As String
        ' rn indexes the filtered view, so it must be below DataView14.Count, or Item throws. The
        ' null check runs before the return. A non-null value is converted implicitly from Object
        ' to String, which compiles only with Option Strict off; numbers come back in their
        ' default string form.
        If IsDBNull(DataView14.Item(rn)(itm)) Then
            Return ""
        Else
            Return DataView14.Item(rn)(itm)
        End If
    End Function

    '-----------------------------------------------------------------
    '	機能：テーブルから読み込むデータのnullをチェックする
    '	引数：rn As Integer	: レコード番号
    '	　　：itm As String	: フィールド名
    '	戻値：String(文字列)
    '	備考：
    '-----------------------------------------------------------------
    Private Function ReadDataView14_1(ByVal rn As Integer, ByVal itm As String) As String
        ' Same logic as ReadDataView14, but against DataView14_1. It is used for every text column
        ' of the second view, and its results are valid only while the HousingID filter set in
        ' PushTable14 is in place.
        If IsDBNull(DataView14_1.Item(rn)(itm)) Then
            Return ""
        Else
            Return DataView14_1.Item(rn)(itm)
        End If
    End Function

    '-----------------------------------------------------------------
    '	機能：テーブルから読み込むデータのnullをチェックする
    '	引数：rn As Integer	: レコード番号
    '	　　：itm As String	: フィールド名
    '	戻値：Integer(整数)
    '	備考：
    '-----------------------------------------------------------------
    Private Function ReadDataView14_1int(ByVal rn As Integer, ByVal itm As String) As Integer
        ' A null returns 0. Any other value is converted implicitly to Integer, so a fractional
        ' value is rounded to even (2.5 becomes 2), and text that is not numeric raises an
        ' InvalidCastException instead of returning 0.
        If IsDBNull(DataView14_1.Item(rn)(itm)) Then
            Return 0
        Else
            Return DataView14_1.Item(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Double counterpart of ReadDataView14_1int. A null returns 0, numeric values convert without
    ''' rounding, and a value that cannot be converted to Double raises an exception rather than
    ''' falling back to 0.
    ''' </summary>
    Private Function ReadDataView14_1dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView14_1.Item(rn)(itm)) Then
            Return 0
        Else
            Return DataView14_1.Item(rn)(itm)
        End If
    End Function

#End Region

    ''' <summary>
    ''' Resets all six Layer13 fields to empty strings. Nothing in PushTable14 reads into Layer13,
    ''' so these fields are reset only when this routine is called.
    ''' </summary>
    Private Sub Layer13Clear()
        Layer13.Director = ""
        Layer13.PassesYear = ""
        Layer13.PassesMonth = ""
        Layer13.PassesDay = ""
        Layer13.Applicant = ""
        Layer13.Applicant2 = ""
    End Sub

    ''' <summary>
    ''' Clears exactly the fields that the first branch of PushTable14 assigns. A field added to
    ''' that read list needs a matching line here, or it would keep the previous ID's value whenever
    ''' no row matches.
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
    ''' Numeric fields (height, the first const value, both areas and both numbers) are set to 0 and
    ''' all others to empty strings. This matches the reader types used for the same fields in
    ''' PushTable14.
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
    ''' Keeps at most one of the seven menu items checked. For example, n = 3 checks MenuItem3 only,
    ''' and a value outside 1 to 7 leaves all seven unchecked.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        ' All items are unchecked before the Select Case, so the previously checked item is
        ' cleared no matter which n arrives.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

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
