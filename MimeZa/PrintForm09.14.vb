' Loads one per-floor row from DataView5 into Layer5, and resets the Layer2, Layer2_1, Layer2_2,
' Layer3, Layer4, Layer5 and Layer16 objects to empty strings or zeros. PushTable5 narrows
' DataView5 with a RowFilter built from SelectIndex, a building number and a floor number. It then
' reads the first visible row through three readers that turn DBNull into "", 0 or 0.0. When no
' row matches, it calls Layer5Clear so that values from an earlier floor do not remain.
' SetMenuItem keeps at most one of seven menu items checked.
Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ４面１７
    ''' </summary>
    Private Sub PushTable5(ByVal rnm As Integer, ByVal fnm As Integer)
        ' The filter text is built from three Integers, so it holds only digits and the And
        ' keywords; for example SelectIndex 3, rnm 1 and fnm 2 give "HousingID = 3 And Numb = 1
        ' And Floor = 2".
        Dim s As String
        Dim n As Integer

        ' 階数ごとに
        s = "HousingID = " + SelectIndex.ToString + " And Numb = " + _
            rnm.ToString + " And Floor = " + fnm.ToString
        ' The filter stays set on DataView5 after this method returns. The ReadDataView5 helpers
        ' index rows of this filtered view, so row 0 below means the first row that matches this
        ' housing, building and floor, not the first row of the table.
        DataView5.RowFilter = s
        ' If several rows match, only row 0 is used and the rest are ignored; the n > 0 guard
        ' keeps the readers from indexing an empty view.
        n = DataView5.Count
        If n > 0 Then
            ' Numb and Floor are read back from the row itself instead of being copied from rnm
            ' and fnm, so Layer5 reflects what is stored. A DBNull in either column becomes 0.
            Layer5.Numb = ReadDataView5int(0, "Numb")
            Layer5.Floor = ReadDataView5int(0, "Floor")
            ' Measurements go through the Double reader, so a null Diameter or height shows as 0
            ' and cannot be told apart from a stored zero.
            Layer5.Diameter = ReadDataView5dbl(0, "Diameter")
            Layer5.Vdistance = ReadDataView5dbl(0, "Vdistance")
            Layer5.FloorHeight = ReadDataView5dbl(0, "FloorHeight")
            Layer5.CeilingHeight = ReadDataView5dbl(0, "CeilingHeight")
            ' The six use slots are read as class/name text plus a Double area. An empty slot in
            ' the table becomes "" and 0 here, the same values Layer5Clear writes.
            Layer5.UseClass1 = ReadDataView5(0, "UseClass1")
            Layer5.UseName1 = ReadDataView5(0, "UseName1")
            Layer5.UseArea1 = ReadDataView5dbl(0, "UseArea1")
            Layer5.UseClass2 = ReadDataView5(0, "UseClass2")
            Layer5.UseName2 = ReadDataView5(0, "UseName2")
            Layer5.UseArea2 = ReadDataView5dbl(0, "UseArea2")
            Layer5.UseClass3 = ReadDataView5(0, "UseClass3")
            Layer5.UseName3 = ReadDataView5(0, "UseName3")
            Layer5.UseArea3 = ReadDataView5dbl(0, "UseArea3")
            Layer5.UseClass4 = ReadDataView5(0, "UseClass4")
            Layer5.UseName4 = ReadDataView5(0, "UseName4")
            Layer5.UseArea4 = ReadDataView5dbl(0, "UseArea4")
            Layer5.UseClass5 = ReadDataView5(0, "UseClass5")
            Layer5.UseName5 = ReadDataView5(0, "UseName5")
            Layer5.UseArea5 = ReadDataView5dbl(0, "UseArea5")
            Layer5.UseClass6 = ReadDataView5(0, "UseClass6")
            Layer5.UseName6 = ReadDataView5(0, "UseName6")
            Layer5.UseArea6 = ReadDataView5dbl(0, "UseArea6")
            Layer5.Other = ReadDataView5(0, "Other")
            Layer5.Note = ReadDataView5(0, "Note")
        Else
            ' No row matches, so every Layer5 field is reset. The fields written here and the
            ' fields assigned in the branch above are the same set. Any field added to one branch
            ' must also be added to the other, or a floor with no data could show the previous
            ' floor's value.
            Layer5Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in the filtered DataView5 as a String, with DBNull mapped to
    ''' "". The assignment from the Object value relies on implicit conversion. rn must be below
    ''' DataView5.Count, which PushTable5 ensures by checking n &gt; 0 and reading only row 0.
    ''' </summary>
    Private Function ReadDataView5(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView5.Item(rn).Item(itm)) = True Then
            ReadDataView5 = ""
        Else
            ReadDataView5 = DataView5.Item(rn).Item(itm)
        End If
    End Function
    ''' <summary>
    ''' Integer counterpart of ReadDataView5: DBNull becomes 0, and any other value is converted
    ''' implicitly from the Object returned by the row view.
    ''' </summary>
    Private Function ReadDataView5int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView5.Item(rn).Item(itm)) = True Then
            ReadDataView5int = 0
        Else
            ReadDataView5int = DataView5.Item(rn).Item(itm)
        End If
    End Function
    ''' <summary>
    ''' Double counterpart of ReadDataView5: DBNull becomes 0. After this, a missing value and a
    ''' real 0 look the same to callers.
    ''' </summary>
    Private Function ReadDataView5dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView5.Item(rn).Item(itm)) = True Then
            ReadDataView5dbl = 0
        Else
            ReadDataView5dbl = DataView5.Item(rn).Item(itm)
        End If
    End Function


    ''' <summary>
    ''' Resets every Layer16 field to "". The pass and bond dates are held as separate year, month
    ''' and day strings, so each part is cleared on its own.
    ''' </summary>
    Private Sub Layer16Clear()

        Layer16.Director = ""
        Layer16.PassesYear = ""
        Layer16.PassesMonth = ""
        Layer16.PassesDay = ""
        Layer16.Applicant = ""
        Layer16.Applicant2 = ""
        Layer16.Designer = ""
        Layer16.Designer2 = ""
        Layer16.BondNumber = ""
        Layer16.BondDateYear = ""
        Layer16.BondDateMonth = ""
        Layer16.BondDateDay = ""
        Layer16.BonderName = ""
        Layer16.BondNote = ""

    End Sub
    ''' <summary>
    ''' ４面２--------------------------------------------------------------------------------------
    ''' </summary>
    Private Sub Layer2Clear()
        ' Owner and representative details are text only. Designers 1 to 4 each carry the same
        ' thirteen text fields (qualification, two registration/number pairs, name, office, office
        ' name, mail, two address lines, phone, books), and all of them are cleared to "".
        Layer2.OwnerKana = ""
        Layer2.OwnerName = ""
        Layer2.OwnerMail = ""
        Layer2.OwnerAddress1 = ""
        Layer2.OwnerAddress2 = ""
        Layer2.OwnerTel = ""
        Layer2.RepreQuolification = ""
        Layer2.RepreRegist1 = ""
        Layer2.RepreNum1 = ""
        Layer2.RepreName = ""
        Layer2.RepreOffice = ""
        Layer2.RepreRegist2 = ""
        Layer2.RepreNum2 = ""
        Layer2.RepreOfficeName = ""
        Layer2.RepreMail = ""
        Layer2.RepreAddress1 = ""
        Layer2.RepreAddress2 = ""
        Layer2.RepreTel = ""
        Layer2.Designer1Quolification = ""
        Layer2.Designer1Regist1 = ""
        Layer2.Designer1Num1 = ""
        Layer2.Designer1Name = ""
        Layer2.Designer1Office = ""
        Layer2.Designer1Regist2 = ""
        Layer2.Designer1Num2 = ""
        Layer2.Designer1OfficeName = ""
        Layer2.Designer1Mail = ""
        Layer2.Designer1Address1 = ""
        Layer2.Designer1Address2 = ""
        Layer2.Designer1Tel = ""
        Layer2.Designer1Books = ""
        Layer2.Designer2Quolification = ""
        Layer2.Designer2Regist1 = ""
        Layer2.Designer2Num1 = ""
        Layer2.Designer2Name = ""
        Layer2.Designer2Office = ""
        Layer2.Designer2Regist2 = ""
        Layer2.Designer2Num2 = ""
        Layer2.Designer2OfficeName = ""
        Layer2.Designer2Mail = ""
        Layer2.Designer2Address1 = ""
        Layer2.Designer2Address2 = ""
        Layer2.Designer2Tel = ""
        Layer2.Designer2Books = ""
        Layer2.Designer3Quolification = ""
        Layer2.Designer3Regist1 = ""
        Layer2.Designer3Num1 = ""
        Layer2.Designer3Name = ""
        Layer2.Designer3Office = ""
        Layer2.Designer3Regist2 = ""
        Layer2.Designer3Num2 = ""
        Layer2.Designer3OfficeName = ""
        Layer2.Designer3Mail = ""
        Layer2.Designer3Address1 = ""
        Layer2.Designer3Address2 = ""
        Layer2.Designer3Tel = ""
        Layer2.Designer3Books = ""
        Layer2.Designer4Quolification = ""
        Layer2.Designer4Regist1 = ""
        Layer2.Designer4Num1 = ""
        Layer2.Designer4Name = ""
        Layer2.Designer4Office = ""
        Layer2.Designer4Regist2 = ""
        Layer2.Designer4Num2 = ""
        Layer2.Designer4OfficeName = ""
        Layer2.Designer4Mail = ""
        Layer2.Designer4Address1 = ""
        Layer2.Designer4Address2 = ""
        Layer2.Designer4Tel = ""
        Layer2.Designer4Books = ""
        ' Designers 5 and 6 keep only a name and qualification, with a numeric sw flag that is
        ' reset to 0 rather than "".
        Layer2.Designer5sw = 0
        Layer2.Designer5Name = ""
        Layer2.Designer5Quolification = ""
        Layer2.Designer6sw = 0
        Layer2.Designer6Name = ""
        Layer2.Designer6Quolification = ""

        ' Designers 7 and 8 each hold up to three name/qualification pairs behind one numeric
        ' flag. The flag and all six strings are cleared together, so no names are left behind
        ' while the flag reads 0.
        Layer2.Designer7sw = 0       '建築設備士の有無
        Layer2.Designer7Name1 = ""
        Layer2.Designer7Quolification1 = ""
        Layer2.Designer7Name2 = ""
        Layer2.Designer7Quolification2 = ""
        Layer2.Designer7Name3 = ""
        Layer2.Designer7Quolification3 = ""
        Layer2.Designer8sw = 0       '建築設備士の有無
        Layer2.Designer8Name1 = ""
        Layer2.Designer8Quolification1 = ""
        Layer2.Designer8Name2 = ""
        Layer2.Designer8Quolification2 = ""
        Layer2.Designer8Name3 = ""
        Layer2.Designer8Quolification3 = ""

    End Sub

    ''' <summary>
    ''' Clears the four Equip entries (eight text fields each) and supervisors 1 and 2 (thirteen
    ''' text fields each). Supervisors 3 and 4 are held on Layer2_2, so a full reset of the
    ''' supervisor block needs both Layer2_1Clear and Layer2_2Clear.
    ''' </summary>
    Private Sub Layer2_1Clear()

        Layer2_1.Equip1Name = ""
        Layer2_1.Equip1OfficeName = ""
        Layer2_1.Equip1Mail = ""
        Layer2_1.Equip1Address1 = ""
        Layer2_1.Equip1Address2 = ""
        Layer2_1.Equip1Tel = ""
        Layer2_1.Equip1Num = ""
        Layer2_1.Equip1Books = ""

        Layer2_1.Equip2Name = ""
        Layer2_1.Equip2OfficeName = ""
        Layer2_1.Equip2Mail = ""
        Layer2_1.Equip2Address1 = ""
        Layer2_1.Equip2Address2 = ""
        Layer2_1.Equip2Tel = ""
        Layer2_1.Equip2Num = ""
        Layer2_1.Equip2Books = ""

        Layer2_1.Equip3Name = ""
        Layer2_1.Equip3OfficeName = ""
        Layer2_1.Equip3Mail = ""
        Layer2_1.Equip3Address1 = ""
        Layer2_1.Equip3Address2 = ""
        Layer2_1.Equip3Tel = ""
        Layer2_1.Equip3Num = ""
        Layer2_1.Equip3Books = ""

        Layer2_1.Equip4Name = ""
        Layer2_1.Equip4OfficeName = ""
        Layer2_1.Equip4Mail = ""
        Layer2_1.Equip4Address1 = ""
        Layer2_1.Equip4Address2 = ""
        Layer2_1.Equip4Tel = ""
        Layer2_1.Equip4Num = ""
        Layer2_1.Equip4Books = ""

        Layer2_1.Super1Quolification = ""
        Layer2_1.Super1Regist1 = ""
        Layer2_1.Super1Num1 = ""
        Layer2_1.Super1Name = ""
        Layer2_1.Super1Office = ""
        Layer2_1.Super1Regist2 = ""
        Layer2_1.Super1Num2 = ""
        Layer2_1.Super1OfficeName = ""
        Layer2_1.Super1Mail = ""
        Layer2_1.Super1Address1 = ""
        Layer2_1.Super1Address2 = ""
        Layer2_1.Super1Tel = ""
        Layer2_1.Super1Books = ""

        Layer2_1.Super2Quolification = ""
        Layer2_1.Super2Regist1 = ""
        Layer2_1.Super2Num1 = ""
        Layer2_1.Super2Name = ""
        Layer2_1.Super2Office = ""
        Layer2_1.Super2Regist2 = ""
        Layer2_1.Super2Num2 = ""
        Layer2_1.Super2OfficeName = ""
        Layer2_1.Super2Mail = ""
        Layer2_1.Super2Address1 = ""
        Layer2_1.Super2Address2 = ""
        Layer2_1.Super2Tel = ""
        Layer2_1.Super2Books = ""

    End Sub

    ''' <summary>
    ''' Clears supervisors 3 and 4, which use the same thirteen-field layout as Super1 and Super2 in
    ''' Layer2_1. It then clears the Const contact fields and the shared Note.
    ''' </summary>
    Private Sub Layer2_2Clear()

        Layer2_2.Super3Quolification = ""
        Layer2_2.Super3Regist1 = ""
        Layer2_2.Super3Num1 = ""
        Layer2_2.Super3Name = ""
        Layer2_2.Super3Office = ""
        Layer2_2.Super3Regist2 = ""
        Layer2_2.Super3Num2 = ""
        Layer2_2.Super3OfficeName = ""
        Layer2_2.Super3Mail = ""
        Layer2_2.Super3Address1 = ""
        Layer2_2.Super3Address2 = ""
        Layer2_2.Super3Tel = ""
        Layer2_2.Super3Books = ""

        Layer2_2.Super4Quolification = ""
        Layer2_2.Super4Regist1 = ""
        Layer2_2.Super4Num1 = ""
        Layer2_2.Super4Name = ""
        Layer2_2.Super4Office = ""
        Layer2_2.Super4Regist2 = ""
        Layer2_2.Super4Num2 = ""
        Layer2_2.Super4OfficeName = ""
        Layer2_2.Super4Mail = ""
        Layer2_2.Super4Address1 = ""
        Layer2_2.Super4Address2 = ""
        Layer2_2.Super4Tel = ""
        Layer2_2.Super4Books = ""

        Layer2_2.ConstName = ""
        Layer2_2.ConstRegist = ""
        Layer2_2.ConstNum = ""
        Layer2_2.ConstOfficeName = ""
        Layer2_2.ConstMail = ""
        Layer2_2.ConstAddress1 = ""
        Layer2_2.ConstAddress2 = ""
        Layer2_2.ConstTel = ""
        Layer2_2.Note = ""
    End Sub

    ''' <summary>
    ''' ４面３
    ''' </summary>
    Private Sub Layer3Clear()

        ' Numeric fields (plan and fire codes, road size, site areas, capacities, ratios, floor
        ' totals, heights, layer counts, class codes) are set to 0. Text fields and every date
        ' part, including the three SpecDate entries, are set to "".
        Layer3.Address0101 = ""
        Layer3.Address0102 = ""
        Layer3.Address0201 = ""
        Layer3.Address0202 = ""
        Layer3.CityPlan = 0
        Layer3.Fire = 0
        Layer3.Fire4 = 0
        Layer3.Fire4Name = ""
        Layer3.OtherAddress = ""
        Layer3.LoadWidth = 0
        Layer3.LoadLength = 0
        ' Site areas form a two-by-four grid, SiteArea0101 to SiteArea0204. The four columns line
        ' up with SiteAreaUse01 to 04, SiteAreaCapacity1 to 4 and SiteAreaRatio1 to 4.
        Layer3.SiteArea0101 = 0
        Layer3.SiteArea0102 = 0
        Layer3.SiteArea0103 = 0
        Layer3.SiteArea0104 = 0
        Layer3.SiteArea0201 = 0
        Layer3.SiteArea0202 = 0
        Layer3.SiteArea0203 = 0
        Layer3.SiteArea0204 = 0
        Layer3.SiteAreaUse01 = ""
        Layer3.SiteAreaUse02 = ""
        Layer3.SiteAreaUse03 = ""
        Layer3.SiteAreaUse04 = ""
        Layer3.SiteAreaCapacity1 = 0
        Layer3.SiteAreaCapacity2 = 0
        Layer3.SiteAreaCapacity3 = 0
        Layer3.SiteAreaCapacity4 = 0
        Layer3.SiteAreaRatio1 = 0
        Layer3.SiteAreaRatio2 = 0
        Layer3.SiteAreaRatio3 = 0
        Layer3.SiteAreaRatio4 = 0
        Layer3.SiteAreaNote = ""
        Layer3.MainUseClass = ""
        Layer3.MainUseName = ""
        ' Each floor-area total comes in a 1 and 2 pair (all, under, common, garage, residence),
        ' and both members of each pair are zeroed.
        Layer3.ConstClass = 0
        Layer3.ConstAreaArea1 = 0
        Layer3.ConstAreaArea2 = 0
        Layer3.TotalAreaAll1 = 0
        Layer3.TotalAreaAll2 = 0
        Layer3.TotalAreaUnder1 = 0
        Layer3.TotalAreaUnder2 = 0
        Layer3.TotalAreaCommon1 = 0
        Layer3.TotalAreaCommon2 = 0
        Layer3.TotalAreaGarage1 = 0
        Layer3.TotalAreaGarage2 = 0
        Layer3.TotalAreaResidence1 = 0
        Layer3.TotalAreaResidence2 = 0
        Layer3.BuildingNumb = 0
        Layer3.BuildingOther = 0
        Layer3.BuildingHeight1 = 0
        Layer3.BuildingHeight2 = 0
        Layer3.BuildingLayer0101 = 0
        Layer3.BuildingLayer0102 = 0
        Layer3.BuildingLayer0201 = 0
        Layer3.BuildingLayer0202 = 0
        Layer3.BuildingStructure1 = ""
        Layer3.BuildingStructure2 = ""
        Layer3.SpecialCase = 0
        Layer3.SpecialCaseClass = 0
        Layer3.Permission = ""
        Layer3.Permission2 = ""
        Layer3.StartDateYear = ""
        Layer3.StartDateMonth = ""
        Layer3.StartDateDay = ""
        Layer3.CompletDateYear = ""
        Layer3.CompletDateMonth = ""
        Layer3.CompletDateDay = ""

        Layer3.SpecDate01Num = ""
        Layer3.SpecDate01Year = ""
        Layer3.SpecDate01Month = ""
        Layer3.SpecDate01Day = ""
        Layer3.SpecDate01Name = ""
        Layer3.SpecDate02Num = ""
        Layer3.SpecDate02Year = ""
        Layer3.SpecDate02Month = ""
        Layer3.SpecDate02Day = ""
        Layer3.SpecDate02Name = ""
        Layer3.SpecDate03Num = ""
        Layer3.SpecDate03Year = ""
        Layer3.SpecDate03Month = ""
        Layer3.SpecDate03Day = ""
        Layer3.SpecDate03Name = ""

        Layer3.Other = ""
        Layer3.Note = ""
        ' The single SiteAreaCapacity and SiteAreaRatio are cleared in addition to the four
        ' per-column values above.
        Layer3.SiteAreaCapacity = 0
        Layer3.SiteAreaRatio = 0
    End Sub

    ''' <summary>
    ''' ４面４　建物別概要
    ''' </summary>
    Private Sub Layer4Clear()

        ' Resets the per-building record: use class/name pairs 1 to 5 become "", while counts,
        ' heights, the construction class and the CheckExistence flag become 0. The text that goes
        ' with CheckExistence is cleared as well.
        Layer4.Number = 0
        Layer4.UseClass1 = ""
        Layer4.UseName1 = ""
        Layer4.UseClass2 = ""
        Layer4.UseName2 = ""
        Layer4.UseClass3 = ""
        Layer4.UseName3 = ""
        Layer4.UseClass4 = ""
        Layer4.UseName4 = ""
        Layer4.UseClass5 = ""
        Layer4.UseName5 = ""
        Layer4.ConstClass = 0
        Layer4.Structure1 = ""
        Layer4.Structure2 = ""
        Layer4.FireResist = ""
        Layer4.LayerNumb1 = 0
        Layer4.LayerNumb2 = 0
        Layer4.LayerNumb3 = 0
        Layer4.LayerNumb4 = 0
        Layer4.HeightMax = 0
        Layer4.HeightEavesMax = 0
        Layer4.EquipmentKind1 = ""
        Layer4.EquipmentKind2 = ""
        Layer4.CheckExistence = 0
        Layer4.CheckExistenceClass = ""
        Layer4.CheckExistenceNum1 = ""
        Layer4.CheckExistenceNum2 = ""

        ' Floor areas form a ten-row by three-column grid named FloorAreaRRCC, with RR from 01 to
        ' 10 and CC from 01 to 03. All thirty cells are zeroed.
        Layer4.FloorArea0101 = 0
        Layer4.FloorArea0102 = 0
        Layer4.FloorArea0103 = 0
        Layer4.FloorArea0201 = 0
        Layer4.FloorArea0202 = 0
        Layer4.FloorArea0203 = 0
        Layer4.FloorArea0301 = 0
        Layer4.FloorArea0302 = 0
        Layer4.FloorArea0303 = 0
        Layer4.FloorArea0401 = 0
        Layer4.FloorArea0402 = 0
        Layer4.FloorArea0403 = 0
        Layer4.FloorArea0501 = 0
        Layer4.FloorArea0502 = 0
        Layer4.FloorArea0503 = 0
        Layer4.FloorArea0601 = 0
        Layer4.FloorArea0602 = 0
        Layer4.FloorArea0603 = 0
        Layer4.FloorArea0701 = 0
        Layer4.FloorArea0702 = 0
        Layer4.FloorArea0703 = 0
        Layer4.FloorArea0801 = 0
        Layer4.FloorArea0802 = 0
        Layer4.FloorArea0803 = 0
        Layer4.FloorArea0901 = 0
        Layer4.FloorArea0902 = 0
        Layer4.FloorArea0903 = 0
        Layer4.FloorArea1001 = 0
        Layer4.FloorArea1002 = 0
        Layer4.FloorArea1003 = 0

        ' Roof, wall and eaves are text fields, so they reset to "" even though the floor-area and
        ' height fields around them are numeric.
        Layer4.Roof = ""
        Layer4.Wall = ""
        Layer4.Eaves = ""

        Layer4.FloorHeight = 0
        Layer4.RestRoom = ""
        Layer4.Other = ""
        Layer4.Note = ""

    End Sub

    ''' <summary>
    ''' ４面５
    ''' </summary>
    Private Sub Layer5Clear()

        ' Writes the same empty values that ReadDataView5, ReadDataView5int and ReadDataView5dbl
        ' return for DBNull. A cleared floor therefore looks the same as a matched floor whose
        ' columns are all null.
        Layer5.Numb = 0
        Layer5.Floor = 0
        Layer5.Diameter = 0
        Layer5.Vdistance = 0
        Layer5.FloorHeight = 0
        Layer5.CeilingHeight = 0
        Layer5.UseClass1 = ""
        Layer5.UseName1 = ""
        Layer5.UseArea1 = 0
        Layer5.UseClass2 = ""
        Layer5.UseName2 = ""
        Layer5.UseArea2 = 0
        Layer5.UseClass3 = ""
        Layer5.UseName3 = ""
        Layer5.UseArea3 = 0
        Layer5.UseClass4 = ""
        Layer5.UseName4 = ""
        Layer5.UseArea4 = 0
        Layer5.UseClass5 = ""
        Layer5.UseName5 = ""
        Layer5.UseArea5 = 0
        Layer5.UseClass6 = ""
        Layer5.UseName6 = ""
        Layer5.UseArea6 = 0
        Layer5.Other = ""
        Layer5.Note = ""

    End Sub

    ''' <summary>
    ''' Marks menu item n as the one checked item among MenuItem1 to MenuItem7.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        ' All seven items are unchecked first, so the call never leaves two items checked; for
        ' example n = 3 ends with only MenuItem3 checked.
        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        ' There is no Case Else, so any n outside 1 to 7, such as 0 or 8, leaves every menu item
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
