' Loads the housing record chosen by SelectIndex into three holder objects by filtering three data
' views on the same HousingID expression. For each view, when at least one row matches, the first
' row's columns are copied field by field into Layer2, Layer2_1 or Layer2_2; when none match, that
' holder's clear routine is called instead. The ReadDataView helpers turn DBNull into an empty
' string or zero, so the holder fields never receive DBNull. Each view's RowFilter must be set
' before its Count and row reads, because the helpers index the filtered view and PushTable2
' always asks for row 0.
Imports GrapeCity.Win.Input

Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the same pattern three times: filter a view, test its Count, then either copy row 0
    ''' into the matching holder or clear it. Because each view has its own branch, one holder can
    ''' be filled while another is cleared for the same HousingID.
    ''' </summary>
    Private Sub PushTable2()
        ' The filter is built by string concatenation, so SelectIndex appears in its string form;
        ' when SelectIndex is 12 the expression reads HousingID = 12, an unquoted numeric
        ' comparison.
        Dim flt As String = "HousingID = " & SelectIndex
        ' Assigning RowFilter replaces any earlier filter on this view rather than combining with
        ' it. After this, Count and index 0 refer only to the matching rows.
        DataView2.RowFilter = flt

        ' rn is reused here as a row count. Only row 0 is read, so if several rows share the
        ' HousingID the others are ignored, and which one comes first depends on the view's sort
        ' order.
        Dim rn As Integer = DataView2.Count
        ' The Count test guards every read below, since indexing row 0 of an empty view would be
        ' out of range.
        If rn > 0 Then
            ' Every column name passed to the helpers must match the table's column exactly,
            ' spelling included. An unknown name makes the row indexer throw rather than return an
            ' empty string.
            Layer2.OwnerKana = ReadDataView2(0, "OwnerKana")
            Layer2.OwnerName = ReadDataView2(0, "OwnerName")
            Layer2.OwnerMail = ReadDataView2(0, "OwnerMail")
            Layer2.OwnerAddress1 = ReadDataView2(0, "OwnerAddress1")
            Layer2.OwnerAddress2 = ReadDataView2(0, "OwnerAddress2")
            Layer2.OwnerTel = ReadDataView2(0, "OwnerTel")
            ' Designer1 through Designer4 and the Repre block share one shape: qualification, two
            ' registration and number pairs, name, office, office name, mail, two address lines
            ' and phone. The designers also have a Books field.
            Layer2.RepreQuolification = ReadDataView2(0, "RepreQuolification")
            Layer2.RepreRegist1 = ReadDataView2(0, "RepreRegist1")
            Layer2.RepreNum1 = ReadDataView2(0, "RepreNum1")
            Layer2.RepreName = ReadDataView2(0, "RepreName")
            Layer2.RepreOffice = ReadDataView2(0, "RepreOffice")
            Layer2.RepreRegist2 = ReadDataView2(0, "RepreRegist2")
            Layer2.RepreNum2 = ReadDataView2(0, "RepreNum2")
            Layer2.RepreOfficeName = ReadDataView2(0, "RepreOfficeName")
            Layer2.RepreMail = ReadDataView2(0, "RepreMail")
            Layer2.RepreAddress1 = ReadDataView2(0, "RepreAddress1")
            Layer2.RepreAddress2 = ReadDataView2(0, "RepreAddress2")
            Layer2.RepreTel = ReadDataView2(0, "RepreTel")
            Layer2.Designer1Quolification = ReadDataView2(0, "Designer1Quolification")
            Layer2.Designer1Regist1 = ReadDataView2(0, "Designer1Regist1")
            Layer2.Designer1Num1 = ReadDataView2(0, "Designer1Num1")
            Layer2.Designer1Name = ReadDataView2(0, "Designer1Name")
            Layer2.Designer1Office = ReadDataView2(0, "Designer1Office")
            Layer2.Designer1Regist2 = ReadDataView2(0, "Designer1Regist2")
            Layer2.Designer1Num2 = ReadDataView2(0, "Designer1Num2")
            Layer2.Designer1OfficeName = ReadDataView2(0, "Designer1OfficeName")
            Layer2.Designer1Mail = ReadDataView2(0, "Designer1Mail")
            Layer2.Designer1Address1 = ReadDataView2(0, "Designer1Address1")
            Layer2.Designer1Address2 = ReadDataView2(0, "Designer1Address2")
            Layer2.Designer1Tel = ReadDataView2(0, "Designer1Tel")
            Layer2.Designer1Books = ReadDataView2(0, "Designer1Books")
            Layer2.Designer2Quolification = ReadDataView2(0, "Designer2Quolification")
            Layer2.Designer2Regist1 = ReadDataView2(0, "Designer2Regist1")
            Layer2.Designer2Num1 = ReadDataView2(0, "Designer2Num1")
            Layer2.Designer2Name = ReadDataView2(0, "Designer2Name")
            Layer2.Designer2Office = ReadDataView2(0, "Designer2Office")
            Layer2.Designer2Regist2 = ReadDataView2(0, "Designer2Regist2")
            Layer2.Designer2Num2 = ReadDataView2(0, "Designer2Num2")
            Layer2.Designer2OfficeName = ReadDataView2(0, "Designer2OfficeName")
            Layer2.Designer2Mail = ReadDataView2(0, "Designer2Mail")
            Layer2.Designer2Address1 = ReadDataView2(0, "Designer2Address1")
            Layer2.Designer2Address2 = ReadDataView2(0, "Designer2Address2")
            Layer2.Designer2Tel = ReadDataView2(0, "Designer2Tel")
            Layer2.Designer2Books = ReadDataView2(0, "Designer2Books")
            Layer2.Designer3Quolification = ReadDataView2(0, "Designer3Quolification")
            Layer2.Designer3Regist1 = ReadDataView2(0, "Designer3Regist1")
            Layer2.Designer3Num1 = ReadDataView2(0, "Designer3Num1")
            Layer2.Designer3Name = ReadDataView2(0, "Designer3Name")
            Layer2.Designer3Office = ReadDataView2(0, "Designer3Office")
            Layer2.Designer3Regist2 = ReadDataView2(0, "Designer3Regist2")
            Layer2.Designer3Num2 = ReadDataView2(0, "Designer3Num2")
            Layer2.Designer3OfficeName = ReadDataView2(0, "Designer3OfficeName")
            Layer2.Designer3Mail = ReadDataView2(0, "Designer3Mail")
            Layer2.Designer3Address1 = ReadDataView2(0, "Designer3Address1")
            Layer2.Designer3Address2 = ReadDataView2(0, "Designer3Address2")
            Layer2.Designer3Tel = ReadDataView2(0, "Designer3Tel")
            Layer2.Designer3Books = ReadDataView2(0, "Designer3Books")
            Layer2.Designer4Quolification = ReadDataView2(0, "Designer4Quolification")
            Layer2.Designer4Regist1 = ReadDataView2(0, "Designer4Regist1")
            Layer2.Designer4Num1 = ReadDataView2(0, "Designer4Num1")
            Layer2.Designer4Name = ReadDataView2(0, "Designer4Name")
            Layer2.Designer4Office = ReadDataView2(0, "Designer4Office")
            Layer2.Designer4Regist2 = ReadDataView2(0, "Designer4Regist2")
            Layer2.Designer4Num2 = ReadDataView2(0, "Designer4Num2")
            Layer2.Designer4OfficeName = ReadDataView2(0, "Designer4OfficeName")
            Layer2.Designer4Mail = ReadDataView2(0, "Designer4Mail")
            Layer2.Designer4Address1 = ReadDataView2(0, "Designer4Address1")
            Layer2.Designer4Address2 = ReadDataView2(0, "Designer4Address2")
            Layer2.Designer4Tel = ReadDataView2(0, "Designer4Tel")
            Layer2.Designer4Books = ReadDataView2(0, "Designer4Books")
            ' The sw fields go through the integer helper, so a null column becomes 0 and a
            ' non-numeric value throws. Designer5 and Designer6 carry one name and qualification
            ' each, while Designer7 and Designer8 carry three numbered pairs each.
            Layer2.Designer5sw = ReadDataView2int(0, "Designer5sw")
            Layer2.Designer5Name = ReadDataView2(0, "Designer5Name")
            Layer2.Designer5Quolification = ReadDataView2(0, "Designer5Quolification")
            Layer2.Designer6sw = ReadDataView2int(0, "Designer6sw")
            Layer2.Designer6Name = ReadDataView2(0, "Designer6Name")
            Layer2.Designer6Quolification = ReadDataView2(0, "Designer6Quolification")
            Layer2.Designer7sw = ReadDataView2int(0, "Designer7sw")
            Layer2.Designer7Name1 = ReadDataView2(0, "Designer7Name1")
            Layer2.Designer7Quolification1 = ReadDataView2(0, "Designer7Quolification1")
            Layer2.Designer7Name2 = ReadDataView2(0, "Designer7Name2")
            Layer2.Designer7Quolification2 = ReadDataView2(0, "Designer7Quolification2")
            Layer2.Designer7Name3 = ReadDataView2(0, "Designer7Name3")
            Layer2.Designer7Quolification3 = ReadDataView2(0, "Designer7Quolification3")
            Layer2.Designer8sw = ReadDataView2int(0, "Designer8sw")
            Layer2.Designer8Name1 = ReadDataView2(0, "Designer8Name1")
            Layer2.Designer8Quolification1 = ReadDataView2(0, "Designer8Quolification1")
            Layer2.Designer8Name2 = ReadDataView2(0, "Designer8Name2")
            Layer2.Designer8Quolification2 = ReadDataView2(0, "Designer8Quolification2")
            Layer2.Designer8Name3 = ReadDataView2(0, "Designer8Name3")
            Layer2.Designer8Quolification3 = ReadDataView2(0, "Designer8Quolification3")
        Else
            ' With no matching row, Layer2 is handed to Layer2Clear and no row is read from the
            ' empty view.
            Layer2Clear()
        End If

        ' The same filter string is applied to the second view on its own. Its row count is
        ' independent of DataView2's, so rn is re-read here.
        DataView2_1.RowFilter = flt
        rn = DataView2_1.Count
        If rn > 0 Then
            ' Equip1 through Equip4 have eight fields each: name, office name, mail, two address
            ' lines, phone, number and books, with no qualification or registration fields.
            Layer2_1.Equip1Name = ReadDataView2_1(0, "Equip1Name")
            Layer2_1.Equip1OfficeName = ReadDataView2_1(0, "Equip1OfficeName")
            Layer2_1.Equip1Mail = ReadDataView2_1(0, "Equip1Mail")
            Layer2_1.Equip1Address1 = ReadDataView2_1(0, "Equip1Address1")
            Layer2_1.Equip1Address2 = ReadDataView2_1(0, "Equip1Address2")
            Layer2_1.Equip1Tel = ReadDataView2_1(0, "Equip1Tel")
            Layer2_1.Equip1Num = ReadDataView2_1(0, "Equip1Num")
            Layer2_1.Equip1Books = ReadDataView2_1(0, "Equip1Books")
            Layer2_1.Equip2Name = ReadDataView2_1(0, "Equip2Name")
            Layer2_1.Equip2OfficeName = ReadDataView2_1(0, "Equip2OfficeName")
            Layer2_1.Equip2Mail = ReadDataView2_1(0, "Equip2Mail")
            Layer2_1.Equip2Address1 = ReadDataView2_1(0, "Equip2Address1")
            Layer2_1.Equip2Address2 = ReadDataView2_1(0, "Equip2Address2")
            Layer2_1.Equip2Tel = ReadDataView2_1(0, "Equip2Tel")
            Layer2_1.Equip2Num = ReadDataView2_1(0, "Equip2Num")
            Layer2_1.Equip2Books = ReadDataView2_1(0, "Equip2Books")
            Layer2_1.Equip3Name = ReadDataView2_1(0, "Equip3Name")
            Layer2_1.Equip3OfficeName = ReadDataView2_1(0, "Equip3OfficeName")
            Layer2_1.Equip3Mail = ReadDataView2_1(0, "Equip3Mail")
            Layer2_1.Equip3Address1 = ReadDataView2_1(0, "Equip3Address1")
            Layer2_1.Equip3Address2 = ReadDataView2_1(0, "Equip3Address2")
            Layer2_1.Equip3Tel = ReadDataView2_1(0, "Equip3Tel")
            Layer2_1.Equip3Num = ReadDataView2_1(0, "Equip3Num")
            Layer2_1.Equip3Books = ReadDataView2_1(0, "Equip3Books")
            Layer2_1.Equip4Name = ReadDataView2_1(0, "Equip4Name")
            Layer2_1.Equip4OfficeName = ReadDataView2_1(0, "Equip4OfficeName")
            Layer2_1.Equip4Mail = ReadDataView2_1(0, "Equip4Mail")
            Layer2_1.Equip4Address1 = ReadDataView2_1(0, "Equip4Address1")
            Layer2_1.Equip4Address2 = ReadDataView2_1(0, "Equip4Address2")
            Layer2_1.Equip4Tel = ReadDataView2_1(0, "Equip4Tel")
            Layer2_1.Equip4Num = ReadDataView2_1(0, "Equip4Num")
            Layer2_1.Equip4Books = ReadDataView2_1(0, "Equip4Books")

            ' Super1 and Super2 use the same thirteen-field shape as Designer1 to Designer4.
            ' Super3 and Super4 continue in Layer2_2 from the third view.
            Layer2_1.Super1Quolification = ReadDataView2_1(0, "Super1Quolification")
            Layer2_1.Super1Regist1 = ReadDataView2_1(0, "Super1Regist1")
            Layer2_1.Super1Num1 = ReadDataView2_1(0, "Super1Num1")
            Layer2_1.Super1Name = ReadDataView2_1(0, "Super1Name")
            Layer2_1.Super1Office = ReadDataView2_1(0, "Super1Office")
            Layer2_1.Super1Regist2 = ReadDataView2_1(0, "Super1Regist2")
            Layer2_1.Super1Num2 = ReadDataView2_1(0, "Super1Num2")
            Layer2_1.Super1OfficeName = ReadDataView2_1(0, "Super1OfficeName")
            Layer2_1.Super1Mail = ReadDataView2_1(0, "Super1Mail")
            Layer2_1.Super1Address1 = ReadDataView2_1(0, "Super1Address1")
            Layer2_1.Super1Address2 = ReadDataView2_1(0, "Super1Address2")
            Layer2_1.Super1Tel = ReadDataView2_1(0, "Super1Tel")
            Layer2_1.Super1Books = ReadDataView2_1(0, "Super1Books")
            Layer2_1.Super2Quolification = ReadDataView2_1(0, "Super2Quolification")
            Layer2_1.Super2Regist1 = ReadDataView2_1(0, "Super2Regist1")
            Layer2_1.Super2Num1 = ReadDataView2_1(0, "Super2Num1")
            Layer2_1.Super2Name = ReadDataView2_1(0, "Super2Name")
            Layer2_1.Super2Office = ReadDataView2_1(0, "Super2Office")
            Layer2_1.Super2Regist2 = ReadDataView2_1(0, "Super2Regist2")
            Layer2_1.Super2Num2 = ReadDataView2_1(0, "Super2Num2")
            Layer2_1.Super2OfficeName = ReadDataView2_1(0, "Super2OfficeName")
            Layer2_1.Super2Mail = ReadDataView2_1(0, "Super2Mail")
            Layer2_1.Super2Address1 = ReadDataView2_1(0, "Super2Address1")
            Layer2_1.Super2Address2 = ReadDataView2_1(0, "Super2Address2")
            Layer2_1.Super2Tel = ReadDataView2_1(0, "Super2Tel")
            Layer2_1.Super2Books = ReadDataView2_1(0, "Super2Books")
        Else
            ' Layer2_1Clear runs only when the second view has no row for this HousingID, whatever
            ' happened with the first view.
            Layer2_1Clear()
        End If

        ' The third view is filtered with the same expression, so all three holders describe the
        ' same HousingID after this method returns.
        DataView2_2.RowFilter = flt
        rn = DataView2_2.Count
        If rn > 0 Then
            ' Super3 and Super4 repeat the Super1 and Super2 field set, read from DataView2_2
            ' instead of DataView2_1.
            Layer2_2.Super3Quolification = ReadDataView2_2(0, "Super3Quolification")
            Layer2_2.Super3Regist1 = ReadDataView2_2(0, "Super3Regist1")
            Layer2_2.Super3Num1 = ReadDataView2_2(0, "Super3Num1")
            Layer2_2.Super3Name = ReadDataView2_2(0, "Super3Name")
            Layer2_2.Super3Office = ReadDataView2_2(0, "Super3Office")
            Layer2_2.Super3Regist2 = ReadDataView2_2(0, "Super3Regist2")
            Layer2_2.Super3Num2 = ReadDataView2_2(0, "Super3Num2")
            Layer2_2.Super3OfficeName = ReadDataView2_2(0, "Super3OfficeName")
            Layer2_2.Super3Mail = ReadDataView2_2(0, "Super3Mail")
            Layer2_2.Super3Address1 = ReadDataView2_2(0, "Super3Address1")
            Layer2_2.Super3Address2 = ReadDataView2_2(0, "Super3Address2")
            Layer2_2.Super3Tel = ReadDataView2_2(0, "Super3Tel")
            Layer2_2.Super3Books = ReadDataView2_2(0, "Super3Books")
            Layer2_2.Super4Quolification = ReadDataView2_2(0, "Super4Quolification")
            Layer2_2.Super4Regist1 = ReadDataView2_2(0, "Super4Regist1")
            Layer2_2.Super4Num1 = ReadDataView2_2(0, "Super4Num1")
            Layer2_2.Super4Name = ReadDataView2_2(0, "Super4Name")
            Layer2_2.Super4Office = ReadDataView2_2(0, "Super4Office")
            Layer2_2.Super4Regist2 = ReadDataView2_2(0, "Super4Regist2")
            Layer2_2.Super4Num2 = ReadDataView2_2(0, "Super4Num2")
            Layer2_2.Super4OfficeName = ReadDataView2_2(0, "Super4OfficeName")
            Layer2_2.Super4Mail = ReadDataView2_2(0, "Super4Mail")
            Layer2_2.Super4Address1 = ReadDataView2_2(0, "Super4Address1")
            Layer2_2.Super4Address2 = ReadDataView2_2(0, "Super4Address2")
            Layer2_2.Super4Tel = ReadDataView2_2(0, "Super4Tel")
            Layer2_2.Super4Books = ReadDataView2_2(0, "Super4Books")

            ' The Const block has a single registration and number pair and no qualification or
            ' books field. Note is the last column copied from this view.
            Layer2_2.ConstName = ReadDataView2_2(0, "ConstName")
            Layer2_2.ConstRegist = ReadDataView2_2(0, "ConstRegist")
            Layer2_2.ConstNum = ReadDataView2_2(0, "ConstNum")
            Layer2_2.ConstOfficeName = ReadDataView2_2(0, "ConstOfficeName")
            Layer2_2.ConstMail = ReadDataView2_2(0, "ConstMail")
            Layer2_2.ConstAddress1 = ReadDataView2_2(0, "ConstAddress1")
            Layer2_2.ConstAddress2 = ReadDataView2_2(0, "ConstAddress2")
            Layer2_2.ConstTel = ReadDataView2_2(0, "ConstTel")
            Layer2_2.Note = ReadDataView2_2(0, "Note")
        Else
            ' This clears only Layer2_2. The other two holders keep what their own branches set
            ' above.
            Layer2_2Clear()
        End If

    End Sub

    ''' <summary>
    ''' Reads column itm of row rn in the filtered DataView2 and returns it as a string. DBNull is
    ''' tested first because CStr on DBNull throws, so a null OwnerMail comes back as an empty
    ''' string. The value is looked up twice, once for the test and once for the conversion. An rn
    ''' at or beyond the view's Count throws, which is why PushTable2 calls this only after Count is
    ''' above zero.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        Return If(IsDBNull(DataView2(rn)(itm)), "", CStr(DataView2(rn)(itm)))
    End Function
    ''' <summary>
    ''' Integer form of the DataView2 reader, used for the sw columns. DBNull becomes 0, so a stored
    ''' 0 and a null look the same to callers. CInt accepts numeric strings such as 3, throws on
    ''' text that is not a number, and rounds fractions half to even, so 2.5 becomes 2 and 3.5
    ''' becomes 4.
    ''' </summary>
    Private Function ReadDataView2int(ByVal rn As Integer, ByVal itm As String) As Integer
        Return If(IsDBNull(DataView2(rn)(itm)), 0, CInt(DataView2(rn)(itm)))
    End Function

    ''' <summary>
    ''' Same null-to-empty-string rule as ReadDataView2, but bound to DataView2_1. It therefore
    ''' depends on that view's own filter and count, not DataView2's.
    ''' </summary>
    Private Function ReadDataView2_1(ByVal rn As Integer, ByVal itm As String) As String
        Return If(IsDBNull(DataView2_1(rn)(itm)), "", CStr(DataView2_1(rn)(itm)))
    End Function

    ''' <summary>
    ''' Same null-to-empty-string rule, bound to DataView2_2. It is valid only after PushTable2 has
    ''' filtered that view and found at least one row.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        Return If(IsDBNull(DataView2_2(rn)(itm)), "", CStr(DataView2_2(rn)(itm)))
    End Function

End Class
