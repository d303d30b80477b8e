' Copies the record for the housing chosen by SelectIndex out of three DataViews into three Layer
' objects. PushTable21 filters DataView21, DataView21_1 and DataView21_2 on HousingID. Where a
' view has a matching row, the first row's columns are copied into Layer21, Layer21_1 or Layer21_2
' through small reader helpers that turn database nulls into "" or 0. Where a view has no match,
' that layer's clear routine is called instead. The views and layers are shared form state, so
' SelectIndex must hold the wanted HousingID before the call, and the three row filters stay set
' afterwards.
Imports System.Drawing.Printing


Imports CL = RenmeTec.DataCL

Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

#Region "住宅テーブルからLayerへの移送____________________________________________________________"
    '住宅テーブル(t21 small)をLayerへ―――――――――――――――――――――――――――――――――――――――
    Private Sub PushTable21()
        ' Holds the RowFilter expression. The same text is rebuilt before each of the three views
        ' is filtered.
        Dim str As String
        Dim count As Integer


        ' The expression uses DataView RowFilter syntax. With SelectIndex 12 it reads "HousingID =
        ' 12", an equality test that keeps only rows whose HousingID is 12.
        str = "HousingID = " & SelectIndex

        ' Assigning RowFilter replaces any earlier filter on this view and evaluates the
        ' expression at once, so a malformed expression raises an exception here. The filter
        ' remains after this method returns, so any later reader of DataView21 sees only this
        ' housing's rows.
        DataView21.RowFilter = str
        ' Count reflects the new filter. Only row index 0 is read below, so if several rows share
        ' the HousingID, the first one in the view's current order is used and the rest are
        ' ignored.
        count = DataView21.Count
        If count > 0 Then
            ' Row index 0 is valid here because count > 0 was checked. Each value passes through
            ' ReadDataView21, so a DBNull column arrives in the layer as "" rather than failing in
            ' CStr.
            Layer21.OwnerKana = ReadDataView21(0, "OwnerKana")
            Layer21.OwnerName = ReadDataView21(0, "OwnerName")
            Layer21.OwnerMail = ReadDataView21(0, "OwnerMail")
            Layer21.OwnerAddress1 = ReadDataView21(0, "OwnerAddress1")
            Layer21.OwnerAddress2 = ReadDataView21(0, "OwnerAddress2")
            Layer21.RepreQuolification = ReadDataView21(0, "RepreQuolification")
            Layer21.RepreRegist1 = ReadDataView21(0, "RepreRegist1")
            Layer21.RepreNum1 = ReadDataView21(0, "RepreNum1")
            Layer21.RepreName = ReadDataView21(0, "RepreName")
            Layer21.RepreOffice = ReadDataView21(0, "RepreOffice")
            Layer21.RepreRegist2 = ReadDataView21(0, "RepreRegist2")
            Layer21.RepreNum2 = ReadDataView21(0, "RepreNum2")
            Layer21.RepreOfficeName = ReadDataView21(0, "RepreOfficeName")
            Layer21.RepreMail = ReadDataView21(0, "RepreMail")
            Layer21.RepreAddress1 = ReadDataView21(0, "RepreAddress1")
            Layer21.RepreAddress2 = ReadDataView21(0, "RepreAddress2")
            Layer21.RepreTel = ReadDataView21(0, "RepreTel")
            Layer21.Designer1Quolification = ReadDataView21(0, "Designer1Quolification")
            Layer21.Designer1Regist1 = ReadDataView21(0, "Designer1Regist1")
            Layer21.Designer1Num1 = ReadDataView21(0, "Designer1Num1")
            Layer21.Designer1Name = ReadDataView21(0, "Designer1Name")
            Layer21.Designer1Office = ReadDataView21(0, "Designer1Office")
            Layer21.Designer1Regist2 = ReadDataView21(0, "Designer1Regist2")
            Layer21.Designer1Num2 = ReadDataView21(0, "Designer1Num2")
            Layer21.Designer1OfficeName = ReadDataView21(0, "Designer1OfficeName")
            Layer21.Designer1Mail = ReadDataView21(0, "Designer1Mail")
            Layer21.Designer1Address1 = ReadDataView21(0, "Designer1Address1")
            Layer21.Designer1Address2 = ReadDataView21(0, "Designer1Address2")
            Layer21.Designer1Tel = ReadDataView21(0, "Designer1Tel")
            Layer21.Designer1Books = ReadDataView21(0, "Designer1Books")
            Layer21.Designer2Quolification = ReadDataView21(0, "Designer2Quolification")
            Layer21.Designer2Regist1 = ReadDataView21(0, "Designer2Regist1")
            Layer21.Designer2Num1 = ReadDataView21(0, "Designer2Num1")
            Layer21.Designer2Name = ReadDataView21(0, "Designer2Name")
            Layer21.Designer2Office = ReadDataView21(0, "Designer2Office")
            Layer21.Designer2Regist2 = ReadDataView21(0, "Designer2Regist2")
            Layer21.Designer2Num2 = ReadDataView21(0, "Designer2Num2")
            Layer21.Designer2OfficeName = ReadDataView21(0, "Designer2OfficeName")
            Layer21.Designer2Mail = ReadDataView21(0, "Designer2Mail")
            Layer21.Designer2Address1 = ReadDataView21(0, "Designer2Address1")
            Layer21.Designer2Address2 = ReadDataView21(0, "Designer2Address2")
            Layer21.Designer2Tel = ReadDataView21(0, "Designer2Tel")
            Layer21.Designer2Books = ReadDataView21(0, "Designer2Books")
            Layer21.Designer3Quolification = ReadDataView21(0, "Designer3Quolification")
            Layer21.Designer3Regist1 = ReadDataView21(0, "Designer3Regist1")
            Layer21.Designer3Num1 = ReadDataView21(0, "Designer3Num1")
            Layer21.Designer3Name = ReadDataView21(0, "Designer3Name")
            Layer21.Designer3Office = ReadDataView21(0, "Designer3Office")
            Layer21.Designer3Regist2 = ReadDataView21(0, "Designer3Regist2")
            Layer21.Designer3Num2 = ReadDataView21(0, "Designer3Num2")
            Layer21.Designer3OfficeName = ReadDataView21(0, "Designer3OfficeName")
            Layer21.Designer3Mail = ReadDataView21(0, "Designer3Mail")
            Layer21.Designer3Address1 = ReadDataView21(0, "Designer3Address1")
            Layer21.Designer3Address2 = ReadDataView21(0, "Designer3Address2")
            Layer21.Designer3Tel = ReadDataView21(0, "Designer3Tel")
            Layer21.Designer3Books = ReadDataView21(0, "Designer3Books")
            Layer21.Designer4Quolification = ReadDataView21(0, "Designer4Quolification")
            Layer21.Designer4Regist1 = ReadDataView21(0, "Designer4Regist1")
            Layer21.Designer4Num1 = ReadDataView21(0, "Designer4Num1")
            Layer21.Designer4Name = ReadDataView21(0, "Designer4Name")
            Layer21.Designer4Office = ReadDataView21(0, "Designer4Office")
            Layer21.Designer4Regist2 = ReadDataView21(0, "Designer4Regist2")
            Layer21.Designer4Num2 = ReadDataView21(0, "Designer4Num2")
            Layer21.Designer4OfficeName = ReadDataView21(0, "Designer4OfficeName")
            Layer21.Designer4Mail = ReadDataView21(0, "Designer4Mail")
            Layer21.Designer4Address1 = ReadDataView21(0, "Designer4Address1")
            Layer21.Designer4Address2 = ReadDataView21(0, "Designer4Address2")
            Layer21.Designer4Tel = ReadDataView21(0, "Designer4Tel")
            Layer21.Designer4Books = ReadDataView21(0, "Designer4Books")

            ' The sw columns are the only integer reads in this method. ReadDataView21int maps a
            ' null to 0, so the layer cannot tell a missing switch from a stored 0.
            Layer21.Designer5sw = ReadDataView21int(0, "Designer5sw")
            ' Designer5 and Designer6 carry only a name and a qualification. Designer7 and
            ' Designer8 carry three name/qualification pairs each, unlike the full contact blocks
            ' of Designer1 to Designer4.
            Layer21.Designer5Name = ReadDataView21(0, "Designer5Name")
            Layer21.Designer5Quolification = ReadDataView21(0, "Designer5Quolification")

            Layer21.Designer6sw = ReadDataView21int(0, "Designer6sw")
            Layer21.Designer6Name = ReadDataView21(0, "Designer6Name")
            Layer21.Designer6Quolification = ReadDataView21(0, "Designer6Quolification")

            Layer21.Designer7sw = ReadDataView21int(0, "Designer7sw")
            Layer21.Designer7Name1 = ReadDataView21(0, "Designer7Name1")
            Layer21.Designer7Quolification1 = ReadDataView21(0, "Designer7Quolification1")
            Layer21.Designer7Name2 = ReadDataView21(0, "Designer7Name2")
            Layer21.Designer7Quolification2 = ReadDataView21(0, "Designer7Quolification2")
            Layer21.Designer7Name3 = ReadDataView21(0, "Designer7Name3")
            Layer21.Designer7Quolification3 = ReadDataView21(0, "Designer7Quolification3")

            Layer21.Designer8sw = ReadDataView21int(0, "Designer8sw")
            Layer21.Designer8Name1 = ReadDataView21(0, "Designer8Name1")
            Layer21.Designer8Quolification1 = ReadDataView21(0, "Designer8Quolification1")
            Layer21.Designer8Name2 = ReadDataView21(0, "Designer8Name2")
            Layer21.Designer8Quolification2 = ReadDataView21(0, "Designer8Quolification2")
            Layer21.Designer8Name3 = ReadDataView21(0, "Designer8Name3")
            Layer21.Designer8Quolification3 = ReadDataView21(0, "Designer8Quolification3")

        Else
            ' With no row for this HousingID, Layer21Clear is called in place of the copy. The
            ' three views are checked independently, so one layer may be filled while another is
            ' cleared.
            Layer21Clear()
        End If

        ' Each DataView keeps its own RowFilter, so the same expression has to be applied to
        ' DataView21_1 and DataView21_2 separately.
        str = "HousingID = " & SelectIndex

        DataView21_1.RowFilter = str
        count = DataView21_1.Count
        ' DataView21_1 supplies the Equip1 to Equip4 blocks and the Super1 and Super2 blocks, all
        ' read as strings with ReadDataView21_1.
        If count > 0 Then
            Layer21_1.Equip1Name = ReadDataView21_1(0, "Equip1Name")
            Layer21_1.Equip1OfficeName = ReadDataView21_1(0, "Equip1OfficeName")
            Layer21_1.Equip1Mail = ReadDataView21_1(0, "Equip1Mail")
            Layer21_1.Equip1Address1 = ReadDataView21_1(0, "Equip1Address1")
            Layer21_1.Equip1Address2 = ReadDataView21_1(0, "Equip1Address2")
            Layer21_1.Equip1Tel = ReadDataView21_1(0, "Equip1Tel")
            Layer21_1.Equip1Num = ReadDataView21_1(0, "Equip1Num")
            Layer21_1.Equip1Books = ReadDataView21_1(0, "Equip1Books")
            Layer21_1.Equip2Name = ReadDataView21_1(0, "Equip2Name")
            Layer21_1.Equip2OfficeName = ReadDataView21_1(0, "Equip2OfficeName")
            Layer21_1.Equip2Mail = ReadDataView21_1(0, "Equip2Mail")
            Layer21_1.Equip2Address1 = ReadDataView21_1(0, "Equip2Address1")
            Layer21_1.Equip2Address2 = ReadDataView21_1(0, "Equip2Address2")
            Layer21_1.Equip2Tel = ReadDataView21_1(0, "Equip2Tel")
            Layer21_1.Equip2Num = ReadDataView21_1(0, "Equip2Num")
            Layer21_1.Equip2Books = ReadDataView21_1(0, "Equip2Books")
            Layer21_1.Equip3Name = ReadDataView21_1(0, "Equip3Name")
            Layer21_1.Equip3OfficeName = ReadDataView21_1(0, "Equip3OfficeName")
            Layer21_1.Equip3Mail = ReadDataView21_1(0, "Equip3Mail")
            Layer21_1.Equip3Address1 = ReadDataView21_1(0, "Equip3Address1")
            Layer21_1.Equip3Address2 = ReadDataView21_1(0, "Equip3Address2")
            Layer21_1.Equip3Tel = ReadDataView21_1(0, "Equip3Tel")
            Layer21_1.Equip3Num = ReadDataView21_1(0, "Equip3Num")
            Layer21_1.Equip3Books = ReadDataView21_1(0, "Equip3Books")
            Layer21_1.Equip4Name = ReadDataView21_1(0, "Equip4Name")
            Layer21_1.Equip4OfficeName = ReadDataView21_1(0, "Equip4OfficeName")
            Layer21_1.Equip4Mail = ReadDataView21_1(0, "Equip4Mail")
            Layer21_1.Equip4Address1 = ReadDataView21_1(0, "Equip4Address1")
            Layer21_1.Equip4Address2 = ReadDataView21_1(0, "Equip4Address2")
            Layer21_1.Equip4Tel = ReadDataView21_1(0, "Equip4Tel")
            Layer21_1.Equip4Num = ReadDataView21_1(0, "Equip4Num")
            Layer21_1.Equip4Books = ReadDataView21_1(0, "Equip4Books")
            ' Super1 and Super2 go into Layer21_1, while Super3 and Super4 come from DataView21_2
            ' into Layer21_2. Data with the same Super layout is therefore split across two views
            ' and two layers.
            Layer21_1.Super1Quolification = ReadDataView21_1(0, "Super1Quolification")
            Layer21_1.Super1Regist1 = ReadDataView21_1(0, "Super1Regist1")
            Layer21_1.Super1Num1 = ReadDataView21_1(0, "Super1Num1")
            Layer21_1.Super1Name = ReadDataView21_1(0, "Super1Name")
            Layer21_1.Super1Office = ReadDataView21_1(0, "Super1Office")
            Layer21_1.Super1Regist2 = ReadDataView21_1(0, "Super1Regist2")
            Layer21_1.Super1Num2 = ReadDataView21_1(0, "Super1Num2")
            Layer21_1.Super1OfficeName = ReadDataView21_1(0, "Super1OfficeName")
            Layer21_1.Super1Mail = ReadDataView21_1(0, "Super1Mail")
            Layer21_1.Super1Address1 = ReadDataView21_1(0, "Super1Address1")
            Layer21_1.Super1Address2 = ReadDataView21_1(0, "Super1Address2")
            Layer21_1.Super1Tel = ReadDataView21_1(0, "Super1Tel")
            Layer21_1.Super1Books = ReadDataView21_1(0, "Super1Books")
            Layer21_1.Super2Quolification = ReadDataView21_1(0, "Super2Quolification")
            Layer21_1.Super2Regist1 = ReadDataView21_1(0, "Super2Regist1")
            Layer21_1.Super2Num1 = ReadDataView21_1(0, "Super2Num1")
            Layer21_1.Super2Name = ReadDataView21_1(0, "Super2Name")
            Layer21_1.Super2Office = ReadDataView21_1(0, "Super2Office")
            Layer21_1.Super2Regist2 = ReadDataView21_1(0, "Super2Regist2")
            Layer21_1.Super2Num2 = ReadDataView21_1(0, "Super2Num2")
            Layer21_1.Super2OfficeName = ReadDataView21_1(0, "Super2OfficeName")
            Layer21_1.Super2Mail = ReadDataView21_1(0, "Super2Mail")
            Layer21_1.Super2Address1 = ReadDataView21_1(0, "Super2Address1")
            Layer21_1.Super2Address2 = ReadDataView21_1(0, "Super2Address2")
            Layer21_1.Super2Tel = ReadDataView21_1(0, "Super2Tel")
            Layer21_1.Super2Books = ReadDataView21_1(0, "Super2Books")
        Else
            ' No matching row in DataView21_1: Layer21_1Clear is called instead, whatever happened
            ' for DataView21.
            Layer21_1Clear()
        End If

        str = "HousingID = " & SelectIndex

        ' Filtering DataView21_2 follows the same pattern as the two views above. A row found here
        ' is read only through ReadDataView21_2, which is bound to this view.
        DataView21_2.RowFilter = str
        count = DataView21_2.Count
        If count > 0 Then
            Layer21_2.Super3Quolification = ReadDataView21_2(0, "Super3Quolification")
            Layer21_2.Super3Regist1 = ReadDataView21_2(0, "Super3Regist1")
            Layer21_2.Super3Num1 = ReadDataView21_2(0, "Super3Num1")
            Layer21_2.Super3Name = ReadDataView21_2(0, "Super3Name")
            Layer21_2.Super3Office = ReadDataView21_2(0, "Super3Office")
            Layer21_2.Super3Regist2 = ReadDataView21_2(0, "Super3Regist2")
            Layer21_2.Super3Num2 = ReadDataView21_2(0, "Super3Num2")
            Layer21_2.Super3OfficeName = ReadDataView21_2(0, "Super3OfficeName")
            Layer21_2.Super3Mail = ReadDataView21_2(0, "Super3Mail")
            Layer21_2.Super3Address1 = ReadDataView21_2(0, "Super3Address1")
            Layer21_2.Super3Address2 = ReadDataView21_2(0, "Super3Address2")
            Layer21_2.Super3Tel = ReadDataView21_2(0, "Super3Tel")
            Layer21_2.Super3Books = ReadDataView21_2(0, "Super3Books")
            Layer21_2.Super4Quolification = ReadDataView21_2(0, "Super4Quolification")
            Layer21_2.Super4Regist1 = ReadDataView21_2(0, "Super4Regist1")
            Layer21_2.Super4Num1 = ReadDataView21_2(0, "Super4Num1")
            Layer21_2.Super4Name = ReadDataView21_2(0, "Super4Name")
            Layer21_2.Super4Office = ReadDataView21_2(0, "Super4Office")
            Layer21_2.Super4Regist2 = ReadDataView21_2(0, "Super4Regist2")
            Layer21_2.Super4Num2 = ReadDataView21_2(0, "Super4Num2")
            Layer21_2.Super4OfficeName = ReadDataView21_2(0, "Super4OfficeName")
            Layer21_2.Super4Mail = ReadDataView21_2(0, "Super4Mail")
            Layer21_2.Super4Address1 = ReadDataView21_2(0, "Super4Address1")
            Layer21_2.Super4Address2 = ReadDataView21_2(0, "Super4Address2")
            Layer21_2.Super4Tel = ReadDataView21_2(0, "Super4Tel")
            Layer21_2.Super4Books = ReadDataView21_2(0, "Super4Books")

            ' The Const block and Note follow the Super3 and Super4 data in the same row, and all
            ' of them are read as strings.
            Layer21_2.ConstName = ReadDataView21_2(0, "ConstName")
            Layer21_2.ConstRegist = ReadDataView21_2(0, "ConstRegist")
            Layer21_2.ConstNum = ReadDataView21_2(0, "ConstNum")
            Layer21_2.ConstOfficeName = ReadDataView21_2(0, "ConstOfficeName")
            Layer21_2.ConstMail = ReadDataView21_2(0, "ConstMail")
            Layer21_2.ConstAddress1 = ReadDataView21_2(0, "ConstAddress1")
            Layer21_2.ConstAddress2 = ReadDataView21_2(0, "ConstAddress2")
            Layer21_2.ConstTel = ReadDataView21_2(0, "ConstTel")
            Layer21_2.Note = ReadDataView21_2(0, "Note")

        Else
            ' No matching row in DataView21_2: Layer21_2Clear is called instead of the copy above.
            Layer21_2Clear()
        End If

    End Sub
    ''' <summary>
    ''' Returns column itm of row rn in DataView21 as a string, or "" when the cell is DBNull. The
    ''' row index counts within the filtered view, not the underlying table. An rn at or beyond the
    ''' view's Count, or an unknown column name, makes the indexer throw. A numeric cell holding 3
    ''' comes back as "3".
    ''' </summary>
    Private Function ReadDataView21(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView21.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView21.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Integer counterpart for DataView21. A DBNull cell gives 0. Otherwise CInt converts the
    ''' value, rounding fractions to the nearest even integer (2.5 gives 2, 3.5 gives 4) and
    ''' accepting numeric text such as "12". Text that is not numeric raises InvalidCastException.
    ''' </summary>
    Private Function ReadDataView21int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView21.Item(rn).Item(itm)) Then
            Return 0
        Else
            Return CInt(DataView21.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same null-to-"" rule as ReadDataView21, bound to DataView21_1. The helper must match the
    ''' view that was filtered, or row 0 would come from a different table's filter.
    ''' </summary>
    Private Function ReadDataView21_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView21_1.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView21_1.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same null-to-"" rule, bound to DataView21_2. PushTable21 calls it only after confirming that
    ''' view has at least one row, so index 0 is in range.
    ''' </summary>
    Private Function ReadDataView21_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView21_2.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView21_2.Item(rn).Item(itm))
        End If
    End Function
#End Region




End Class
