' Moves one housing record between data views, layer objects and the form's controls, and keeps
' several check box groups in step with integer codes held as label text. Reference01 and
' Reference02 filter DataView2 and DataView3 to the row whose HousingID equals SelectIndex. They
' copy that row's columns into text boxes, combo boxes and numeric inputs through null-safe
' readers. Reference02 then always runs ReCalc2, which rebuilds check box states and calls the
' Layer2Set and Disp routines in a fixed order. PopTable73 goes the other way, writing Layer73 and
' Layer73_1 fields into the first row of DataView73 and DataView73_1. The SetCheckBox02 and
' SetCheckBox03 pairs treat Label236 and Label302 as bit registers: a click toggles one bit, the
' new value goes back into the label, and the Sub variant redraws the boxes from the bits.
Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes every listed field of Layer73 into row 0 of DataView73, then the later block into row
    ''' 0 of DataView73_1. Both views must already hold at least one row, since indexing row 0 of an
    ''' empty view throws. Values are assigned as they stand, with no null or range handling, so the
    ''' column types of the underlying tables decide what is accepted.
    ''' </summary>
    Private Sub PopTable73()
        DataView73(0)("ConstClass") = Layer73.ConstClass
        DataView73(0)("Structure1") = Layer73.Structure1
        DataView73(0)("Structure2") = Layer73.Structure2
        DataView73(0)("HeightMax") = Layer73.HeightMax
        DataView73(0)("HeightEavesMax") = Layer73.HeightEavesMax
        DataView73(0)("FloorArea1101") = Layer73.FloorArea1101
        DataView73(0)("FloorArea1102") = Layer73.FloorArea1102
        DataView73(0)("FloorArea1103") = Layer73.FloorArea1103
        DataView73(0)("FloorArea1104") = Layer73.FloorArea1104
        DataView73(0)("FloorArea1105") = Layer73.FloorArea1105
        DataView73(0)("FloorArea1202") = Layer73.FloorArea1202
        DataView73(0)("FloorArea1203") = Layer73.FloorArea1203
        DataView73(0)("FloorArea1204") = Layer73.FloorArea1204
        DataView73(0)("FloorArea1205") = Layer73.FloorArea1205
        DataView73(0)("FloorArea1302") = Layer73.FloorArea1302
        DataView73(0)("FloorArea1303") = Layer73.FloorArea1303
        DataView73(0)("FloorArea1304") = Layer73.FloorArea1304
        DataView73(0)("FloorArea1305") = Layer73.FloorArea1305
        DataView73(0)("FloorArea1402") = Layer73.FloorArea1402
        DataView73(0)("FloorArea1403") = Layer73.FloorArea1403
        DataView73(0)("FloorArea1404") = Layer73.FloorArea1404
        DataView73(0)("FloorArea1405") = Layer73.FloorArea1405
        DataView73(0)("FloorArea2101") = Layer73.FloorArea2101
        DataView73(0)("FloorArea2102") = Layer73.FloorArea2102
        DataView73(0)("FloorArea2103") = Layer73.FloorArea2103
        DataView73(0)("FloorArea2104") = Layer73.FloorArea2104
        DataView73(0)("FloorArea2105") = Layer73.FloorArea2105
        DataView73(0)("FloorArea2202") = Layer73.FloorArea2202
        DataView73(0)("FloorArea2203") = Layer73.FloorArea2203
        DataView73(0)("FloorArea2204") = Layer73.FloorArea2204
        DataView73(0)("FloorArea2205") = Layer73.FloorArea2205
        DataView73(0)("FloorArea2302") = Layer73.FloorArea2302
        DataView73(0)("FloorArea2303") = Layer73.FloorArea2303
        DataView73(0)("FloorArea2304") = Layer73.FloorArea2304
        DataView73(0)("FloorArea2305") = Layer73.FloorArea2305
        DataView73(0)("FloorArea2402") = Layer73.FloorArea2402
        DataView73(0)("FloorArea2403") = Layer73.FloorArea2403
        DataView73(0)("FloorArea2404") = Layer73.FloorArea2404
        DataView73(0)("FloorArea2405") = Layer73.FloorArea2405
        DataView73(0)("FloorArea3101") = Layer73.FloorArea3101
        DataView73(0)("FloorArea3102") = Layer73.FloorArea3102
        DataView73(0)("FloorArea3103") = Layer73.FloorArea3103
        DataView73(0)("FloorArea3104") = Layer73.FloorArea3104
        DataView73(0)("FloorArea3105") = Layer73.FloorArea3105
        DataView73(0)("FloorArea3202") = Layer73.FloorArea3202
        DataView73(0)("FloorArea3203") = Layer73.FloorArea3203
        DataView73(0)("FloorArea3204") = Layer73.FloorArea3204
        DataView73(0)("FloorArea3205") = Layer73.FloorArea3205
        DataView73(0)("FloorArea3302") = Layer73.FloorArea3302
        DataView73(0)("FloorArea3303") = Layer73.FloorArea3303
        DataView73(0)("FloorArea3304") = Layer73.FloorArea3304
        DataView73(0)("FloorArea3305") = Layer73.FloorArea3305
        DataView73(0)("FloorArea3402") = Layer73.FloorArea3402
        DataView73(0)("FloorArea3403") = Layer73.FloorArea3403
        DataView73(0)("FloorArea3404") = Layer73.FloorArea3404
        DataView73(0)("FloorArea3405") = Layer73.FloorArea3405
        'ここから追加 20090517
        DataView73_1(0)("FloorArea4101") = Layer73_1.FloorArea4101
        DataView73_1(0)("FloorArea4102") = Layer73_1.FloorArea4102
        DataView73_1(0)("FloorArea4103") = Layer73_1.FloorArea4103
        DataView73_1(0)("FloorArea4104") = Layer73_1.FloorArea4104
        DataView73_1(0)("FloorArea4105") = Layer73_1.FloorArea4105
        DataView73_1(0)("FloorArea4202") = Layer73_1.FloorArea4202
        DataView73_1(0)("FloorArea4203") = Layer73_1.FloorArea4203
        DataView73_1(0)("FloorArea4204") = Layer73_1.FloorArea4204
        DataView73_1(0)("FloorArea4205") = Layer73_1.FloorArea4205
        DataView73_1(0)("FloorArea4302") = Layer73_1.FloorArea4302
        DataView73_1(0)("FloorArea4303") = Layer73_1.FloorArea4303
        DataView73_1(0)("FloorArea4304") = Layer73_1.FloorArea4304
        DataView73_1(0)("FloorArea4305") = Layer73_1.FloorArea4305
        DataView73_1(0)("FloorArea4402") = Layer73_1.FloorArea4402
        DataView73_1(0)("FloorArea4403") = Layer73_1.FloorArea4403
        DataView73_1(0)("FloorArea4404") = Layer73_1.FloorArea4404
        DataView73_1(0)("FloorArea4405") = Layer73_1.FloorArea4405
        DataView73_1(0)("FloorArea5101") = Layer73_1.FloorArea5101
        DataView73_1(0)("FloorArea5102") = Layer73_1.FloorArea5102
        DataView73_1(0)("FloorArea5103") = Layer73_1.FloorArea5103
        DataView73_1(0)("FloorArea5104") = Layer73_1.FloorArea5104
        DataView73_1(0)("FloorArea5105") = Layer73_1.FloorArea5105
        DataView73_1(0)("FloorArea5202") = Layer73_1.FloorArea5202
        DataView73_1(0)("FloorArea5203") = Layer73_1.FloorArea5203
        DataView73_1(0)("FloorArea5204") = Layer73_1.FloorArea5204
        DataView73_1(0)("FloorArea5205") = Layer73_1.FloorArea5205
        DataView73_1(0)("FloorArea5302") = Layer73_1.FloorArea5302
        DataView73_1(0)("FloorArea5303") = Layer73_1.FloorArea5303
        DataView73_1(0)("FloorArea5304") = Layer73_1.FloorArea5304
        DataView73_1(0)("FloorArea5305") = Layer73_1.FloorArea5305
        DataView73_1(0)("FloorArea5402") = Layer73_1.FloorArea5402
        DataView73_1(0)("FloorArea5403") = Layer73_1.FloorArea5403
        DataView73_1(0)("FloorArea5404") = Layer73_1.FloorArea5404
        DataView73_1(0)("FloorArea5405") = Layer73_1.FloorArea5405
        DataView73_1(0)("FloorArea6101") = Layer73_1.FloorArea6101
        DataView73_1(0)("FloorArea6102") = Layer73_1.FloorArea6102
        DataView73_1(0)("FloorArea6103") = Layer73_1.FloorArea6103
        DataView73_1(0)("FloorArea6104") = Layer73_1.FloorArea6104
        DataView73_1(0)("FloorArea6201") = Layer73_1.FloorArea6201
        DataView73_1(0)("FloorArea6202") = Layer73_1.FloorArea6202
        DataView73_1(0)("FloorArea6203") = Layer73_1.FloorArea6203
        DataView73_1(0)("FloorArea6204") = Layer73_1.FloorArea6204
        DataView73_1(0)("FloorArea6301") = Layer73_1.FloorArea6301
        DataView73_1(0)("FloorArea6302") = Layer73_1.FloorArea6302
        DataView73_1(0)("FloorArea6303") = Layer73_1.FloorArea6303
        DataView73_1(0)("FloorArea6304") = Layer73_1.FloorArea6304
        DataView73_1(0)("FloorArea6401") = Layer73_1.FloorArea6401
        DataView73_1(0)("FloorArea6402") = Layer73_1.FloorArea6402
        DataView73_1(0)("FloorArea6403") = Layer73_1.FloorArea6403
        DataView73_1(0)("FloorArea6404") = Layer73_1.FloorArea6404
        DataView73_1(0)("FloorArea6501") = Layer73_1.FloorArea6501
        DataView73_1(0)("FloorArea6502") = Layer73_1.FloorArea6502
        DataView73_1(0)("FloorArea6503") = Layer73_1.FloorArea6503
        DataView73_1(0)("FloorArea6504") = Layer73_1.FloorArea6504
        DataView73_1(0)("Other") = Layer73_1.Other
        DataView73_1(0)("Note") = Layer73_1.Note
    End Sub

    ''' <summary>
    ''' Loads owner and designer fields for the selected housing record. DataView2 stays restricted
    ''' to that HousingID after return, so any later read of DataView2 sees only matching rows. If
    ''' no row matches, the controls keep whatever they showed before.
    ''' </summary>
    Private Sub Reference01()
        Dim strFilter As String
        Dim nn As Integer
        ' SelectIndex is concatenated without quotes, so it must be numeric for the RowFilter
        ' expression; for example, SelectIndex 12 gives the filter "HousingID = 12".
        strFilter = "HousingID = " & SelectIndex
        DataView2.RowFilter = strFilter
        nn = DataView2.Count
        ' Only the first matching row is read; any further rows with the same HousingID are
        ' ignored.
        If nn > 0 Then
            Edit112.Text = ReadDataView2(0, "OwnerName")
            TextBox113.Text = ReadDataView2(0, "OwnerKana")
            Mask114.Text = ReadDataView2(0, "OwnerMail")
            ComboBox115.Text = ReadDataView2(0, "OwnerAddress1")
            TextBox116.Text = ReadDataView2(0, "OwnerAddress2")
            TextBox117.Text = ReadDataView2(0, "OwnerTel")
            ComboBox118.Text = ReadDataView2(0, "Designer1Quolification")
            ComboBox119.Text = ReadDataView2(0, "Designer1Regist1")
            TextBox120.Text = ReadDataView2(0, "Designer1Num1")
            TextBox121.Text = ReadDataView2(0, "Designer1Name")
            ComboBox122.Text = ReadDataView2(0, "Designer1Office")
            ComboBox123.Text = ReadDataView2(0, "Designer1Regist2")
            TextBox124.Text = ReadDataView2(0, "Designer1Num2")
            TextBox125.Text = ReadDataView2(0, "Designer1OfficeName")
            Mask126.Text = ReadDataView2(0, "Designer1Mail")
            ComboBox127.Text = ReadDataView2(0, "Designer1Address1")
            TextBox128.Text = ReadDataView2(0, "Designer1Address2")
            TextBox129.Text = ReadDataView2(0, "Designer1Tel")
        End If

    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in the filtered DataView2 as text, mapping DBNull to an empty
    ''' string so controls never receive DBNull. Other values are converted to String implicitly, so
    ''' a numeric column yields its default string form. rn must be below DataView2.Count, or the
    ''' row index throws.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String


        If IsDBNull(DataView2(rn).Item(itm)) Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = DataView2(rn).Item(itm)
        End If

    End Function
    ''' <summary>
    ''' Loads the site, area and schedule fields of the selected record from DataView3, then
    ''' recalculates. ReCalc2 runs even when no row matches, so derived figures are rebuilt from
    ''' whatever the controls currently hold.
    ''' </summary>
    Private Sub Reference02()
        Dim strFilter As String
        Dim nn As Integer
        'DataViewをフィルタリング
        strFilter = "HousingID = " & SelectIndex
        DataView3.RowFilter = strFilter

        'フィルタ後の行数
        nn = DataView3.Count

        If nn > 0 Then

            'OKのときの処理
            ComboBox201.Text = ReadDataView3(0, "Address0101")
            TextBox202.Text = ReadDataView3(0, "Address0102")
            ComboBox203.Text = ReadDataView3(0, "Address0201")
            TextBox204.Text = ReadDataView3(0, "Address0202")
            ' Label205 here and Label236 below receive integer codes as text. ReCalc2 reads them
            ' back with CInt to set check boxes, so these columns must hold digits or nothing.
            Label205.Text = ReadDataView3(0, "Fire")
            TextBox206.Text = ReadDataView3(0, "OtherAddress")
            ' Numeric inputs go through ReadDataView3dbl, so a null column shows as 0 instead of
            ' failing the Value assignment.
            Number207.Value = ReadDataView3dbl(0, "LoadWidth")
            Number208.Value = ReadDataView3dbl(0, "LoadLength")
            Number209.Value = ReadDataView3dbl(0, "SiteArea0101")
            Number210.Value = ReadDataView3dbl(0, "SiteArea0102")
            Number211.Value = ReadDataView3dbl(0, "SiteArea0103")
            Number212.Value = ReadDataView3dbl(0, "SiteArea0104")
            Number213.Value = ReadDataView3dbl(0, "SiteArea0201")
            Number214.Value = ReadDataView3dbl(0, "SiteArea0202")
            Number215.Value = ReadDataView3dbl(0, "SiteArea0203")
            Number216.Value = ReadDataView3dbl(0, "SiteArea0204")
            ComboBox217.Text = ReadDataView3(0, "SiteAreaUse01")
            ComboBox218.Text = ReadDataView3(0, "SiteAreaUse02")
            ComboBox219.Text = ReadDataView3(0, "SiteAreaUse03")
            ComboBox220.Text = ReadDataView3(0, "SiteAreaUse04")
            Number221.Value = ReadDataView3dbl(0, "SiteAreaCapacity1")
            Number222.Value = ReadDataView3dbl(0, "SiteAreaCapacity2")
            Number223.Value = ReadDataView3dbl(0, "SiteAreaCapacity3")
            Number224.Value = ReadDataView3dbl(0, "SiteAreaCapacity4")
            Number225.Value = ReadDataView3dbl(0, "SiteAreaRatio1")
            Number226.Value = ReadDataView3dbl(0, "SiteAreaRatio2")
            Number227.Value = ReadDataView3dbl(0, "SiteAreaRatio3")
            Number228.Value = ReadDataView3dbl(0, "SiteAreaRatio4")
            Number231.Value = ReadDataView3dbl(0, "SiteAreaCapacity")
            Number232.Value = ReadDataView3dbl(0, "SiteAreaRatio")
            TextBox233.Text = ReadDataView3(0, "SiteAreaNote")
            TextBox234.Text = ReadDataView3(0, "MainUseClass")
            ComboBox235.Text = ReadDataView3(0, "MainUseName")
            Label236.Text = ReadDataView3(0, "ConstClass")
            Number237.Value = ReadDataView3dbl(0, "ConstAreaArea1")
            Number238.Value = ReadDataView3dbl(0, "ConstAreaArea2")
            Number241.Value = ReadDataView3dbl(0, "TotalAreaAll1")
            Number242.Value = ReadDataView3dbl(0, "TotalAreaAll2")
            Number244.Value = ReadDataView3dbl(0, "TotalAreaUnder1")
            Number245.Value = ReadDataView3dbl(0, "TotalAreaUnder2")
            Number247.Value = ReadDataView3dbl(0, "TotalAreaCommon1")
            Number248.Value = ReadDataView3dbl(0, "TotalAreaCommon2")
            Number250.Value = ReadDataView3dbl(0, "TotalAreaGarage1")
            Number251.Value = ReadDataView3dbl(0, "TotalAreaGarage2")
            Number253.Value = ReadDataView3dbl(0, "TotalAreaResidence1")
            Number254.Value = ReadDataView3dbl(0, "TotalAreaResidence2")
            TextBox258.Text = ReadDataView3(0, "BuildingNumb")
            TextBox259.Text = ReadDataView3(0, "BuildingOther")
            TextBox260.Text = ReadDataView3(0, "StartDateYear")
            TextBox261.Text = ReadDataView3(0, "StartDateMonth")
            TextBox262.Text = ReadDataView3(0, "StartDateDay")
            TextBox263.Text = ReadDataView3(0, "CompletDateYear")
            TextBox264.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox265.Text = ReadDataView3(0, "CompletDateDay")
            TextBox266.Text = ReadDataView3(0, "Other")
            TextBox267.Text = ReadDataView3(0, "Note")
        End If
        ReCalc2()
    End Sub
    ''' <summary>
    ''' Same null-to-empty-string mapping as ReadDataView2, applied to DataView3. Row rn must exist
    ''' in the current filter.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String


        If IsDBNull(DataView3(rn).Item(itm)) Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = DataView3(rn).Item(itm)
        End If

    End Function
    ''' <summary>
    ''' Null maps to 0. Other values convert implicitly to Integer, so a fractional value is rounded
    ''' to the nearest even integer (2.5 becomes 2) and non-numeric text throws.
    ''' </summary>
    Private Function ReadDataView3int(ByVal rn As Integer, ByVal itm As String) As Integer


        If IsDBNull(DataView3(rn).Item(itm)) Then
            ReadDataView3int = 0
        Else
            ReadDataView3int = DataView3(rn).Item(itm)
        End If

    End Function
    ''' <summary>
    ''' Null maps to 0; numbers and numeric strings convert implicitly to Double, and any other text
    ''' throws.
    ''' </summary>
    Private Function ReadDataView3dbl(ByVal rn As Integer, ByVal itm As String) As Double


        If IsDBNull(DataView3(rn).Item(itm)) Then
            ReadDataView3dbl = 0
        Else
            ReadDataView3dbl = DataView3(rn).Item(itm)
        End If

    End Function

    ''' <summary>
    ''' Rebuilds the check boxes from the codes in Label205, Labelfire4 and Label236. It then
    ''' recomputes site, construction and total area figures by pushing control values into the
    ''' Layer2 working data and displaying the totals. For each group the Layer2Set calls come
    ''' before that group's Disp calls.
    ''' </summary>
    Private Sub ReCalc2()
        Dim n As Integer
        '令第1条 & 令第1条の2
        If Label205.Text = "" Then
            n = 0
        Else
            n = CInt(Label205.Text)
        End If

        SetCheckBox01(n)

        '第4項目
        If Labelfire4.Text = "" Then
            Fire4Flag = 0
        Else
            Fire4Flag = CInt(Labelfire4.Text)
        End If

        ' Fire4Flag of 1 shows CheckBox1214, captioned from Labelfire4name, and gives Button203
        ' the delete caption. Any other value, including 0 from an empty label, hides the box and
        ' shows the add caption.
        If Fire4Flag = 1 Then
            CheckBox1214.Text = Labelfire4name.Text
            CheckBox1214.Visible = True

            Button203.Text = "第４項目削除"

        Else
            CheckBox1214.Visible = False
            Button203.Text = "第４項目追加"
        End If
        '敷地面積、建築物面積計算(作業用Layer2設定と現在値再表示)
        DispSiteAreaTotal01()
        DispSiteAreaTotal02()
        Layer2SetSiteArea0101()
        Layer2SetSiteArea0102()
        Layer2SetSiteArea0103()
        Layer2SetSiteArea0104()
        Layer2SetSiteArea0201()
        Layer2SetSiteArea0202()
        Layer2SetSiteArea0203()
        Layer2SetSiteArea0204()
        Layer2SetSiteAreaCapacity1()
        Layer2SetSiteAreaCapacity2()
        Layer2SetSiteAreaCapacity3()
        Layer2SetSiteAreaCapacity4()
        Layer2SetSiteAreaRatio1()
        Layer2SetSiteAreaRatio2()
        Layer2SetSiteAreaRatio3()
        Layer2SetSiteAreaRatio4()
        DispSiteAreaTotal01()
        DispSiteAreaTotal02()
        DispSiteAreaCapacity()
        DispSiteAreaRatio()

        '令第2条の2
        If Label236.Text = "" Then
            n = 0
        Else
            n = CInt(Label236.Text)
        End If

        ' Label236 already holds the stored mask, so SetCheckBox02Sub is called directly to redraw
        ' it; SetCheckBox02 would toggle a bit instead.
        SetCheckBox02Sub(n)
        Layer2SetConstAreaArea1()
        Layer2SetConstAreaArea2()
        DispConstAreaTotal()
        DispConstAreaRatio()


        ' Each total-area row follows the same pattern: its two Layer2 setters, then its own
        ' display. DispTotalAreaTotal and DispTotalAreaCapacity run last, after all five rows are
        ' set.
        Layer2SetTotalAreaAll1()
        Layer2SetTotalAreaAll2()
        DispTotalAreaTotal01()

        Layer2SetTotalAreaUnder1()
        Layer2SetTotalAreaUnder2()
        DispTotalAreaTotal02()

        Layer2SetTotalAreaCommon1()
        Layer2SetTotalAreaCommon2()
        DispTotalAreaTotal03()

        Layer2SetTotalAreaGarage1()
        Layer2SetTotalAreaGarage2()
        DispTotalAreaTotal04()

        Layer2SetTotalAreaResidence1()
        Layer2SetTotalAreaResidence2()
        DispTotalAreaTotal05()

        DispTotalAreaTotal()
        DispTotalAreaCapacity()

    End Sub

    ''' <summary>
    ''' Works like a radio group: all four boxes are cleared, then n from 1 to 4 checks exactly one.
    ''' For example, n = 3 leaves only CheckBox1213 checked, while 0 or any other value leaves none
    ''' checked.
    ''' </summary>
    Private Sub SetCheckBox01(ByVal n As Integer)

        CheckBox1211.Checked = False
        CheckBox1212.Checked = False
        CheckBox1213.Checked = False
        CheckBox1214.Checked = False

        Select Case n
            Case 1
                CheckBox1211.Checked = True
            Case 2
                CheckBox1212.Checked = True
            Case 3
                CheckBox1213.Checked = True
            Case 4
                CheckBox1214.Checked = True
        End Select


    End Sub

    ''' <summary>
    ''' Handles a click on option n (1 to 7) of the group whose state is a bit mask in Label236.
    ''' Option 1 maps to bit 6 and option 7 to bit 0. Bit 6 is exclusive: setting it clears bits 0
    ''' to 5, and setting any other bit clears bit 6. Clearing a bit touches nothing else. Example:
    ''' with Label236 = "40" (bits 5 and 3), n = 1 gives 64; a following n = 4 sets bit 3, clears
    ''' bit 6 and gives 8.
    ''' </summary>
    Private Sub SetCheckBox02(ByVal n As Integer)
        Dim bitArray(0 To 6) As Integer
        Dim localReg As Integer

        If Label236.Text = "" Then
            localReg = 0
        Else
            localReg = CInt(Label236.Text)
        End If

        ' Only the low seven bits are read, so any higher bits in the label are dropped when the
        ' value is rebuilt below.
        For bitsh As Integer = 0 To 6
            Dim tmp2 As Integer
            tmp2 = localReg >> bitsh
            bitArray(bitsh) = tmp2 And 1
        Next bitsh

        ' An n outside 1 to 7 matches no case. The label is then rewritten with its low seven bits
        ' unchanged, and the boxes are redrawn.
        Select Case n
            Case 1
                If bitArray(6) = 1 Then
                    bitArray(6) = 0
                Else
                    bitArray(6) = 1
                    For bitsh As Integer = 0 To 5
                        bitArray(bitsh) = 0
                    Next
                End If
            Case 2
                If bitArray(5) = 1 Then
                    bitArray(5) = 0
                Else
                    bitArray(5) = 1
                    bitArray(6) = 0
                End If
            Case 3
                If bitArray(4) = 1 Then
                    bitArray(4) = 0
                Else
                    bitArray(4) = 1
                    bitArray(6) = 0
                End If
            Case 4
                If bitArray(3) = 1 Then
                    bitArray(3) = 0
                Else
                    bitArray(3) = 1
                    bitArray(6) = 0
                End If
            Case 5
                If bitArray(2) = 1 Then
                    bitArray(2) = 0
                Else
                    bitArray(2) = 1
                    bitArray(6) = 0
                End If
            Case 6
                If bitArray(1) = 1 Then
                    bitArray(1) = 0
                Else
                    bitArray(1) = 1
                    bitArray(6) = 0
                End If
            Case 7
                If bitArray(0) = 1 Then
                    bitArray(0) = 0
                Else
                    bitArray(0) = 1
                    bitArray(6) = 0
                End If
        End Select

        ' Reassembles the mask from bit 6 down to bit 0, so the result is always between 0 and
        ' 127.
        localReg = bitArray(6) * 64 + _
                    bitArray(5) * 32 + _
                    bitArray(4) * 16 + _
                    bitArray(3) * 8 + _
                    bitArray(2) * 4 + _
                    bitArray(1) * 2 + _
                    bitArray(0)
        ' The label is the stored state; the next click and ReCalc2 read it back from here.
        Label236.Text = CStr(localReg)


        SetCheckBox02Sub(localReg)

    End Sub

    ''' <summary>
    ''' Redraws the seven boxes from mask n without changing Label236. Bit 6 drives CheckBox1221 and
    ''' bit 0 drives CheckBox1227, so box order runs opposite to bit order. Example: n = 9 (bits 3
    ''' and 0) checks CheckBox1224 and CheckBox1227.
    ''' </summary>
    Private Sub SetCheckBox02Sub(ByVal n As Integer)
        Dim bitArray(0 To 6) As Integer

        CheckBox1221.Checked = False
        CheckBox1222.Checked = False
        CheckBox1223.Checked = False
        CheckBox1224.Checked = False
        CheckBox1225.Checked = False
        CheckBox1226.Checked = False
        CheckBox1227.Checked = False

        For bitsh As Integer = 0 To 6
            Dim tmp As Integer
            tmp = n >> bitsh
            bitArray(bitsh) = tmp And 1
        Next

        If bitArray(6) = 1 Then CheckBox1221.Checked = True
        If bitArray(5) = 1 Then CheckBox1222.Checked = True
        If bitArray(4) = 1 Then CheckBox1223.Checked = True
        If bitArray(3) = 1 Then CheckBox1224.Checked = True
        If bitArray(2) = 1 Then CheckBox1225.Checked = True
        If bitArray(1) = 1 Then CheckBox1226.Checked = True
        If bitArray(0) = 1 Then CheckBox1227.Checked = True

    End Sub

    ''' <summary>
    ''' Uses the same toggle scheme as SetCheckBox02, widened to eight options over Label302. Option
    ''' 1 is bit 7 and exclusive, clearing bits 0 to 6 when set. Options 2 to 8 map to bits 6 down
    ''' to 0 and clear bit 7 when set. Example: with Label302 = "128", n = 8 sets bit 0, clears bit
    ''' 7 and gives 1.
    ''' </summary>
    Private Sub SetCheckBox03(ByVal n As Integer)
        Dim bitArray(0 To 7) As Integer
        Dim localReg As Integer

        If Label302.Text = "" Then
            localReg = 0
        Else
            localReg = CInt(Label302.Text)
        End If

        For bitsh As Integer = 0 To 7
            Dim tmp2 As Integer
            tmp2 = localReg >> bitsh
            bitArray(bitsh) = tmp2 And 1
        Next bitsh

        ' An n outside 1 to 8 leaves the bits unchanged, apart from dropping any above bit 7.
        Select Case n
            Case 1
                If bitArray(7) = 1 Then
                    bitArray(7) = 0
                Else
                    bitArray(7) = 1
                    For bitsh As Integer = 0 To 6
                        bitArray(bitsh) = 0
                    Next
                End If
            Case 2
                If bitArray(6) = 1 Then
                    bitArray(6) = 0
                Else
                    bitArray(6) = 1
                    bitArray(7) = 0
                End If
            Case 3
                If bitArray(5) = 1 Then
                    bitArray(5) = 0
                Else
                    bitArray(5) = 1
                    bitArray(7) = 0
                End If
            Case 4
                If bitArray(4) = 1 Then
                    bitArray(4) = 0
                Else
                    bitArray(4) = 1
                    bitArray(7) = 0
                End If
            Case 5
                If bitArray(3) = 1 Then
                    bitArray(3) = 0
                Else
                    bitArray(3) = 1
                    bitArray(7) = 0
                End If
            Case 6
                If bitArray(2) = 1 Then
                    bitArray(2) = 0
                Else
                    bitArray(2) = 1
                    bitArray(7) = 0
                End If
            Case 7
                If bitArray(1) = 1 Then
                    bitArray(1) = 0
                Else
                    bitArray(1) = 1
                    bitArray(7) = 0
                End If
            Case 8
                If bitArray(0) = 1 Then
                    bitArray(0) = 0
                Else
                    bitArray(0) = 1
                    bitArray(7) = 0
                End If
        End Select

        ' The result is always between 0 and 255, and it becomes both the stored label value and
        ' the mask passed to SetCheckBox03Sub.
        localReg = bitArray(7) * 128 + _
                    bitArray(6) * 64 + _
                    bitArray(5) * 32 + _
                    bitArray(4) * 16 + _
                    bitArray(3) * 8 + _
                    bitArray(2) * 4 + _
                    bitArray(1) * 2 + _
                    bitArray(0)
        Label302.Text = CStr(localReg)


        SetCheckBox03Sub(localReg)

    End Sub

    ''' <summary>
    ''' Clears all eight boxes, then checks one per set bit. Bit 7 drives CheckBox1311 and bit 0
    ''' drives CheckBox1318; for example, n = 130 (bits 7 and 1) checks CheckBox1311 and
    ''' CheckBox1317.
    ''' </summary>
    Private Sub SetCheckBox03Sub(ByVal n As Integer)
        Dim bitArray(0 To 7) As Integer

        CheckBox1311.Checked = False
        CheckBox1312.Checked = False
        CheckBox1313.Checked = False
        CheckBox1314.Checked = False
        CheckBox1315.Checked = False
        CheckBox1316.Checked = False
        CheckBox1317.Checked = False
        CheckBox1318.Checked = False

        For bitsh As Integer = 0 To 7
            Dim tmp As Integer
            tmp = n >> bitsh
            bitArray(bitsh) = tmp And 1
        Next

        If bitArray(7) = 1 Then CheckBox1311.Checked = True
        If bitArray(6) = 1 Then CheckBox1312.Checked = True
        If bitArray(5) = 1 Then CheckBox1313.Checked = True
        If bitArray(4) = 1 Then CheckBox1314.Checked = True
        If bitArray(3) = 1 Then CheckBox1315.Checked = True
        If bitArray(2) = 1 Then CheckBox1316.Checked = True
        If bitArray(1) = 1 Then CheckBox1317.Checked = True
        If bitArray(0) = 1 Then CheckBox1318.Checked = True

    End Sub
    ''' <summary>
    ''' Hides the five list boxes; only their visibility changes, and their items and selections are
    ''' kept.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1111.Visible = False
        ListBox1121.Visible = False
        ListBox1131.Visible = False
        ListBox1211.Visible = False
        ListBox1301.Visible = False
    End Sub

    ''' <summary>
    ''' Appends each reading string from the GrapeCity furigana component to TextBox113, the box
    ''' Reference01 fills from OwnerKana. Text is added rather than replaced, so earlier content
    ''' stays in front of each new reading.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        TextBox113.Text += e.ReadString
    End Sub


End Class
