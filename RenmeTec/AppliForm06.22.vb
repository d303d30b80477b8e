Option Explicit On


Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Clears one input panel. n = 1 is the owner, agent, designer, equipment, supervisor and
    ''' contractor panel, n = 2 is the site and building panel, and n = 3 is the image panel. Any
    ''' other value falls through the Select Case and clears nothing.
    ''' </summary>
    Private Sub ClearPanel(ByVal n As Integer)

        ' Each case resets one panel on its own, so a full reset of the form takes three calls:
        ' ClearPanel(1), ClearPanel(2) and ClearPanel(3).
        Select Case n

            ' This list covers the same controls that Reference02 fills. A field added to
            ' Reference02 needs a matching line here, or it keeps the previous application's value
            ' after a clear.
            Case 1
                ' Owner block, controls 2001 to 2005. TextBox2002 is cleared before Edit2001 here,
                ' while Reference02 fills Edit2001 (OwnerName) first and TextBox2002 (OwnerKana)
                ' second. The two lists match control by control, not by order.
                TextBox2002.Text = ""
                Edit2001.Text = ""
                Mask2003.Text = ""
                ComboBox2004.Text = ""
                TextBox2005.Text = ""
                ' The representative block starts at 2007, and number 2006 appears in neither this
                ' list nor Reference02. It runs twelve controls, 2007 to 2018, ending with the
                ' phone box, and has no Books field, unlike the designer blocks.
                ComboBox2007.Text = ""
                ComboBox2008.Text = ""
                TextBox2009.Text = ""
                TextBox2010.Text = ""
                ComboBox2011.Text = ""
                ComboBox2012.Text = ""
                TextBox2013.Text = ""
                TextBox2014.Text = ""
                Mask2015.Text = ""
                ComboBox2016.Text = ""
                TextBox2017.Text = ""
                TextBox2018.Text = ""
                ' Designer 1 block, 2019 to 2031. Each designer block is thirteen controls wide,
                ' so designer k starts at 2019 + 13 × (k − 1). For k = 4 that gives 2019 + 39 =
                ' 2058, which matches ComboBox2058 below.
                ComboBox2019.Text = ""
                ComboBox2020.Text = ""
                TextBox2021.Text = ""
                TextBox2022.Text = ""
                ComboBox2023.Text = ""
                ComboBox2024.Text = ""
                TextBox2025.Text = ""
                TextBox2026.Text = ""
                Mask2027.Text = ""
                ComboBox2028.Text = ""
                TextBox2029.Text = ""
                TextBox2030.Text = ""
                TextBox2031.Text = ""
                ' Designer 2 block, 2032 to 2044. It keeps designer 1's order: qualification,
                ' first registration and number, name, office, second registration and number,
                ' office name, mail, two address parts, phone and Books.
                ComboBox2032.Text = ""
                ComboBox2033.Text = ""
                TextBox2034.Text = ""
                TextBox2035.Text = ""
                ComboBox2036.Text = ""
                ComboBox2037.Text = ""
                TextBox2038.Text = ""
                TextBox2039.Text = ""
                Mask2040.Text = ""
                ComboBox2041.Text = ""
                TextBox2042.Text = ""
                TextBox2043.Text = ""
                TextBox2044.Text = ""
                ' Designer 3 block, 2045 to 2057, which is 2019 + 13 × 2 for its first control.
                ComboBox2045.Text = ""
                ComboBox2046.Text = ""
                TextBox2047.Text = ""
                TextBox2048.Text = ""
                ComboBox2049.Text = ""
                ComboBox2050.Text = ""
                TextBox2051.Text = ""
                TextBox2052.Text = ""
                Mask2053.Text = ""
                ComboBox2054.Text = ""
                TextBox2055.Text = ""
                TextBox2056.Text = ""
                TextBox2057.Text = ""
                ' Designer 4 block, 2058 to 2070. TextBox2070 is the last control that DataView2
                ' fills.
                ComboBox2058.Text = ""
                ComboBox2059.Text = ""
                TextBox2060.Text = ""
                TextBox2061.Text = ""
                ComboBox2062.Text = ""
                ComboBox2063.Text = ""
                TextBox2064.Text = ""
                TextBox2065.Text = ""
                Mask2066.Text = ""
                ComboBox2067.Text = ""
                TextBox2068.Text = ""
                TextBox2069.Text = ""
                TextBox2070.Text = ""

                ' Control numbers jump from 2070 to 2087 here. From this line on, the controls are
                ' the ones Reference02 fills from DataView2_1 and DataView2_2.
                TextBox2087.Text = ""
                ' Equipment designer blocks are eight controls wide, with no qualification or
                ' registration combos: name, office name, mail, two address parts, phone, a single
                ' number and Books. Equipment designer k starts at 2087 + 8 × (k − 1).
                TextBox2088.Text = ""
                Mask2089.Text = ""
                ComboBox2090.Text = ""
                TextBox2091.Text = ""
                TextBox2092.Text = ""
                TextBox2093.Text = ""
                TextBox2094.Text = ""
                TextBox2095.Text = ""
                ' Equipment designer 2 starts here at 2087 + 8 = 2095.
                TextBox2096.Text = ""
                Mask2097.Text = ""
                ComboBox2098.Text = ""
                TextBox2099.Text = ""
                TextBox2100.Text = ""
                TextBox2101.Text = ""
                TextBox2102.Text = ""
                ' Equipment designer 3 starts here at 2087 + 16 = 2103.
                TextBox2103.Text = ""
                TextBox2104.Text = ""
                Mask2105.Text = ""
                ComboBox2106.Text = ""
                TextBox2107.Text = ""
                TextBox2108.Text = ""
                TextBox2109.Text = ""
                TextBox2110.Text = ""
                ' Equipment designer 4 starts here at 2087 + 24 = 2111.
                TextBox2111.Text = ""
                TextBox2112.Text = ""
                Mask2113.Text = ""
                ComboBox2114.Text = ""
                TextBox2115.Text = ""
                TextBox2116.Text = ""
                TextBox2117.Text = ""
                TextBox2118.Text = ""
                ' Supervisor 1 block, 2119 to 2131, laid out like a designer block with thirteen
                ' controls. Supervisor k starts at 2119 + 13 × (k − 1).
                ComboBox2119.Text = ""
                ComboBox2120.Text = ""
                TextBox2121.Text = ""
                TextBox2122.Text = ""
                ComboBox2123.Text = ""
                ComboBox2124.Text = ""
                TextBox2125.Text = ""
                TextBox2126.Text = ""
                Mask2127.Text = ""
                ComboBox2128.Text = ""
                TextBox2129.Text = ""
                TextBox2130.Text = ""
                TextBox2131.Text = ""
                ' Supervisor 2 block, 2132 to 2144. It is the last block that DataView2_1 fills,
                ' and the supervisors after it come from DataView2_2.
                ComboBox2132.Text = ""
                ComboBox2133.Text = ""
                TextBox2134.Text = ""
                TextBox2135.Text = ""
                ComboBox2136.Text = ""
                ComboBox2137.Text = ""
                TextBox2138.Text = ""
                TextBox2139.Text = ""
                Mask2140.Text = ""
                ComboBox2141.Text = ""
                TextBox2142.Text = ""
                TextBox2143.Text = ""
                TextBox2144.Text = ""
                ' Supervisor 3 starts here at 2119 + 26 = 2145.
                ComboBox2145.Text = ""
                ComboBox2146.Text = ""
                TextBox2147.Text = ""
                TextBox2148.Text = ""
                ComboBox2149.Text = ""
                ComboBox2150.Text = ""
                TextBox2151.Text = ""
                TextBox2152.Text = ""
                Mask2153.Text = ""
                ComboBox2154.Text = ""
                TextBox2155.Text = ""
                TextBox2156.Text = ""
                TextBox2157.Text = ""
                ' Supervisor 4 starts here at 2119 + 39 = 2158.
                ComboBox2158.Text = ""
                ComboBox2159.Text = ""
                TextBox2160.Text = ""
                TextBox2161.Text = ""
                ComboBox2162.Text = ""
                ComboBox2163.Text = ""
                TextBox2164.Text = ""
                TextBox2165.Text = ""
                Mask2166.Text = ""
                ComboBox2167.Text = ""
                TextBox2168.Text = ""
                TextBox2169.Text = ""
                TextBox2170.Text = ""
                ' Contractor block, 2171 to 2178: name, one registration combo with its number,
                ' office name, mail, two address parts and phone.
                TextBox2171.Text = ""
                ComboBox2172.Text = ""
                TextBox2173.Text = ""
                TextBox2174.Text = ""
                Mask2175.Text = ""
                ComboBox2176.Text = ""
                TextBox2177.Text = ""
                TextBox2178.Text = ""
                ' TextBox2179 holds the Note column, the last value Reference02 reads.
                TextBox2179.Text = ""

                ' Reference02 never sets these check boxes or labels. After a clear followed by a
                ' load, they stay at 0 and blank.
                SetCheckBox11(0)
                ' Each SetCheckBox1x call is paired with the LabelKozo label that follows it, four
                ' pairs numbered 1 to 4, and each pair is reset together.
                LabelKozo1.Text = ""
                SetCheckBox12(0)
                LabelKozo2.Text = ""
                SetCheckBox13(0)
                LabelKozo3.Text = ""
                SetCheckBox14(0)
                LabelKozo4.Text = ""

            ' Number controls are blanked through Text here, but Reference03 loads them through
            ' Value. Reference03 assigns only some of the Number controls cleared below, for
            ' example not 3038, 3039 or 3054. Those stay blank after a load unless ReCalc3 fills
            ' them.
            Case 2
                ' Address pair 1 (Address0101 and Address0102) sits in 3001 and 3002, and pair 2
                ' in 3003 and 3004. Each pair is a combo followed by a free text box.
                ComboBox3001.Text = ""
                TextBox3002.Text = ""
                ComboBox3003.Text = ""
                TextBox3004.Text = ""

                ' Labels 3005, 3011, 3045, 3083 and 3085 receive integer codes as text in
                ' Reference03, so blanking them removes the code rather than setting a default.
                SetCheckBox21(0)
                ' Label3005 shows the CityPlan code and is reset together with SetCheckBox21, so
                ' neither shows a value left from an earlier application.
                Label3005.Text = ""
                SetCheckBox22(0)
                Label3011.Text = ""
                Label3000fire4.Text = ""
                Label3000fire4name.Text = ""
                ' Fire4Flag, CheckBox3014 and Button3003 are reset here, but Reference03 does not
                ' set any of them. It fills only the two fire-4 labels, so after a clear and a
                ' load these three keep this reset state whatever Fire4 holds.
                Fire4Flag = 0
                CheckBox3014.Visible = False
                ' The button caption goes back to its fixed text, in step with Fire4Flag = 0 and
                ' the hidden check box above.
                Button3003.Text = "第４項目追加"
                TextBox3015.Text = ""
                ' Number3016 and 3017 take LoadWidth and LoadLength. 3018 to 3021 and 3022 to 3025
                ' take the two rows of four SiteArea values.
                Number3016.Text = ""
                Number3017.Text = ""
                Number3018.Text = ""
                Number3019.Text = ""
                Number3020.Text = ""
                Number3021.Text = ""
                Number3022.Text = ""
                Number3023.Text = ""
                Number3024.Text = ""
                Number3025.Text = ""
                ' The four SiteAreaUse combos, one for each site area column.
                ComboBox3026.Text = ""
                ComboBox3027.Text = ""
                ComboBox3028.Text = ""
                ComboBox3029.Text = ""
                ' 3030 to 3033 are the four capacities and 3034 to 3037 the four ratios, one of
                ' each per site area use.
                Number3030.Text = ""
                Number3031.Text = ""
                Number3032.Text = ""
                Number3033.Text = ""
                Number3034.Text = ""
                Number3035.Text = ""
                Number3036.Text = ""
                Number3037.Text = ""
                Number3038.Text = ""
                Number3039.Text = ""
                ' Number3040 takes SiteAreaCapacity and 3041 takes SiteAreaRatio, the single
                ' values that follow the four per-use figures.
                Number3040.Text = ""
                Number3041.Text = ""
                ' Site note in 3042, main use class in 3043 and main use name in 3044.
                TextBox3042.Text = ""
                TextBox3043.Text = ""
                ComboBox3044.Text = ""
                ' The ConstClass code shows in Label3045, reset together with SetCheckBox23.
                ' Control numbers then resume at 3052, and 3046 to 3051 appear in neither this
                ' list nor Reference03.
                SetCheckBox23(0)
                Label3045.Text = ""
                ' 3052 and 3053 hold ConstAreaArea1 and ConstAreaArea2.
                Number3052.Text = ""
                Number3053.Text = ""
                Number3054.Text = ""
                ' Number3055, like 3054, sits between the building area pair and the total area
                ' pair and receives no value from Reference03.
                Number3055.Text = ""
                Number3056.Text = ""
                Number3057.Text = ""
                ' In the total area rows each loaded pair is followed by one control that
                ' Reference03 does not assign: 3058 after 3056 and 3057, then 3061, 3064, 3067 and
                ' 3070 after the Under, Common, Garage and Residence pairs.
                Number3058.Text = ""
                Number3059.Text = ""
                Number3060.Text = ""
                Number3061.Text = ""
                Number3062.Text = ""
                Number3063.Text = ""
                Number3064.Text = ""
                Number3065.Text = ""
                Number3066.Text = ""
                Number3067.Text = ""
                Number3068.Text = ""
                Number3069.Text = ""
                Number3070.Text = ""
                ' Number3071 and Number3072 likewise receive no value from Reference03.
                Number3071.Text = ""
                Number3072.Text = ""
                ' 3073 and 3074 (BuildingNumb and BuildingOther) and the layer counts 3077 to 3080
                ' are loaded as integers. Heights 3075 and 3076 are loaded as doubles.
                Number3073.Text = ""
                Number3074.Text = ""
                Number3075.Text = ""
                Number3076.Text = ""
                Number3077.Text = ""
                Number3078.Text = ""
                Number3079.Text = ""
                Number3080.Text = ""
                ' The two BuildingStructure combos.
                ComboBox3081.Text = ""
                ComboBox3082.Text = ""
                ' SetCheckBox24 with Label3083 (SpecialCase) and SetCheckBox25 with Label3085
                ' (SpecialCaseClass) are reset as pairs.
                SetCheckBox24(0)
                Label3083.Text = ""
                SetCheckBox25(0)
                Label3085.Text = ""
                ' TextBox3088 takes Permission. The start date follows in 3090 to 3092 as separate
                ' year, month and day boxes, and the completion date in 3093 to 3095.
                TextBox3088.Text = ""
                TextBox3090.Text = ""
                TextBox3091.Text = ""
                TextBox3092.Text = ""
                TextBox3093.Text = ""
                TextBox3094.Text = ""
                TextBox3095.Text = ""
                ' Three special dates follow, each a number combo and then year, month, day and
                ' name boxes: 3096 to 3100, 3101 to 3105 and 3106 to 3110.
                ComboBox3096.Text = ""
                TextBox3097.Text = ""
                TextBox3098.Text = ""
                TextBox3099.Text = ""
                TextBox3100.Text = ""
                ComboBox3101.Text = ""
                TextBox3102.Text = ""
                TextBox3103.Text = ""
                TextBox3104.Text = ""
                TextBox3105.Text = ""
                ComboBox3106.Text = ""
                TextBox3107.Text = ""
                TextBox3108.Text = ""
                TextBox3109.Text = ""
                TextBox3110.Text = ""
                ' TextBox3111 takes the Other column, the last value Reference03 reads.
                TextBox3111.Text = ""

            ' The image panel holds two picture and label pairs. Both are emptied so no image from
            ' the previous application is left on screen.
            Case 3
                ' Label4001 pairs with PictureBox4001 and Label4002 with PictureBox4002. Neither
                ' Reference02 nor Reference03 loads them, so this case is the only reset they get
                ' here.
                Label4001.Text = ""
                PictureBox4001.Image = Nothing
                Label4002.Text = ""
                PictureBox4002.Image = Nothing

        End Select

    End Sub


    ''' <summary>
    ''' Loads the parties of the application whose HousingID equals SelectIndex from three views
    ''' that share that key. Each view is checked on its own, so one view can fill its fields while
    ''' another has no row. A view with no match leaves its controls untouched, so clear the panel
    ''' first if stale values must not remain. Only the first matching row of each view is read, and
    ''' any further matches are ignored.
    ''' </summary>
    Private Sub Reference02()
        ' kwd is built once and applied to all three views, so each view is filtered to the same
        ' HousingID even when one of them returns no rows.
        Dim kwd As String
        ' Builds a DataView filter expression. For example, SelectIndex 42 gives "HousingID = 42".
        ' The same expression is reused for all three views.
        kwd = "HousingID = " & CType(SelectIndex, String)

        ' RowFilter stays set after this method returns. Any other code that reads DataView2
        ' afterwards sees only this application's rows.
        DataView2.RowFilter = kwd
        ' maxrw is reused for every view. It is reassigned right after each filter is set, so each
        ' If tests only the view just filtered.
        Dim maxrw As Integer
        maxrw = DataView2.Count

        ' Row 0 is read only when Count > 0. Without this check, ReadDataView2(0, ...) would index
        ' past the end of an empty view.
        If maxrw > 0 Then
            ' Each name passed to ReadDataView2 must match a column of the view exactly, including
            ' spellings such as Quolification. An unknown name throws instead of returning "".
            Edit2001.Text = ReadDataView2(0, "OwnerName")
            TextBox2002.Text = ReadDataView2(0, "OwnerKana")
            Mask2003.Text = ReadDataView2(0, "OwnerMail")
            ComboBox2004.Text = ReadDataView2(0, "OwnerAddress1")
            TextBox2005.Text = ReadDataView2(0, "OwnerAddress2")
            ComboBox2007.Text = ReadDataView2(0, "RepreQuolification")
            ComboBox2008.Text = ReadDataView2(0, "RepreRegist1")
            TextBox2009.Text = ReadDataView2(0, "RepreNum1")
            TextBox2010.Text = ReadDataView2(0, "RepreName")
            ComboBox2011.Text = ReadDataView2(0, "RepreOffice")
            ComboBox2012.Text = ReadDataView2(0, "RepreRegist2")
            TextBox2013.Text = ReadDataView2(0, "RepreNum2")
            TextBox2014.Text = ReadDataView2(0, "RepreOfficeName")
            Mask2015.Text = ReadDataView2(0, "RepreMail")
            ComboBox2016.Text = ReadDataView2(0, "RepreAddress1")
            TextBox2017.Text = ReadDataView2(0, "RepreAddress2")
            TextBox2018.Text = ReadDataView2(0, "RepreTel")
            ' A null column still overwrites its control, because the reader returns "" for it.
            ' With a matching row, every control named in this block (69 assignments counting
            ' Edit2001) is replaced, and stale values survive only when DataView2 has no row.
            ComboBox2019.Text = ReadDataView2(0, "Designer1Quolification")
            ComboBox2020.Text = ReadDataView2(0, "Designer1Regist1")
            TextBox2021.Text = ReadDataView2(0, "Designer1Num1")
            TextBox2022.Text = ReadDataView2(0, "Designer1Name")
            ComboBox2023.Text = ReadDataView2(0, "Designer1Office")
            ComboBox2024.Text = ReadDataView2(0, "Designer1Regist2")
            TextBox2025.Text = ReadDataView2(0, "Designer1Num2")
            TextBox2026.Text = ReadDataView2(0, "Designer1OfficeName")
            Mask2027.Text = ReadDataView2(0, "Designer1Mail")
            ComboBox2028.Text = ReadDataView2(0, "Designer1Address1")
            TextBox2029.Text = ReadDataView2(0, "Designer1Address2")
            TextBox2030.Text = ReadDataView2(0, "Designer1Tel")
            TextBox2031.Text = ReadDataView2(0, "Designer1Books")
            ComboBox2032.Text = ReadDataView2(0, "Designer2Quolification")
            ComboBox2033.Text = ReadDataView2(0, "Designer2Regist1")
            TextBox2034.Text = ReadDataView2(0, "Designer2Num1")
            TextBox2035.Text = ReadDataView2(0, "Designer2Name")
            ComboBox2036.Text = ReadDataView2(0, "Designer2Office")
            ComboBox2037.Text = ReadDataView2(0, "Designer2Regist2")
            TextBox2038.Text = ReadDataView2(0, "Designer2Num2")
            TextBox2039.Text = ReadDataView2(0, "Designer2OfficeName")
            Mask2040.Text = ReadDataView2(0, "Designer2Mail")
            ComboBox2041.Text = ReadDataView2(0, "Designer2Address1")
            TextBox2042.Text = ReadDataView2(0, "Designer2Address2")
            TextBox2043.Text = ReadDataView2(0, "Designer2Tel")
            TextBox2044.Text = ReadDataView2(0, "Designer2Books")
            ComboBox2045.Text = ReadDataView2(0, "Designer3Quolification")
            ComboBox2046.Text = ReadDataView2(0, "Designer3Regist1")
            TextBox2047.Text = ReadDataView2(0, "Designer3Num1")
            TextBox2048.Text = ReadDataView2(0, "Designer3Name")
            ComboBox2049.Text = ReadDataView2(0, "Designer3Office")
            ComboBox2050.Text = ReadDataView2(0, "Designer3Regist2")
            TextBox2051.Text = ReadDataView2(0, "Designer3Num2")
            TextBox2052.Text = ReadDataView2(0, "Designer3OfficeName")
            Mask2053.Text = ReadDataView2(0, "Designer3Mail")
            ComboBox2054.Text = ReadDataView2(0, "Designer3Address1")
            TextBox2055.Text = ReadDataView2(0, "Designer3Address2")
            TextBox2056.Text = ReadDataView2(0, "Designer3Tel")
            TextBox2057.Text = ReadDataView2(0, "Designer3Books")
            ComboBox2058.Text = ReadDataView2(0, "Designer4Quolification")
            ComboBox2059.Text = ReadDataView2(0, "Designer4Regist1")
            TextBox2060.Text = ReadDataView2(0, "Designer4Num1")
            TextBox2061.Text = ReadDataView2(0, "Designer4Name")
            ComboBox2062.Text = ReadDataView2(0, "Designer4Office")
            ComboBox2063.Text = ReadDataView2(0, "Designer4Regist2")
            TextBox2064.Text = ReadDataView2(0, "Designer4Num2")
            TextBox2065.Text = ReadDataView2(0, "Designer4OfficeName")
            Mask2066.Text = ReadDataView2(0, "Designer4Mail")
            ComboBox2067.Text = ReadDataView2(0, "Designer4Address1")
            TextBox2068.Text = ReadDataView2(0, "Designer4Address2")
            TextBox2069.Text = ReadDataView2(0, "Designer4Tel")
            TextBox2070.Text = ReadDataView2(0, "Designer4Books")
        End If

        ' DataView2_1 holds the equipment designers 1 to 4 and supervisors 1 and 2 for the same
        ' HousingID.
        DataView2_1.RowFilter = kwd
        maxrw = DataView2_1.Count

        ' DataView2_1 is tested on its own count, so a missing DataView2 row does not stop
        ' equipment and supervisor data from loading.
        If maxrw > 0 Then
            ' Equipment columns carry a single Num, read into the box after the phone, while
            ' supervisors carry Num1 and Num2 in the designer layout.
            TextBox2087.Text = ReadDataView2_1(0, "Equip1Name")
            TextBox2088.Text = ReadDataView2_1(0, "Equip1OfficeName")
            Mask2089.Text = ReadDataView2_1(0, "Equip1Mail")
            ComboBox2090.Text = ReadDataView2_1(0, "Equip1Address1")
            TextBox2091.Text = ReadDataView2_1(0, "Equip1Address2")
            TextBox2092.Text = ReadDataView2_1(0, "Equip1Tel")
            TextBox2093.Text = ReadDataView2_1(0, "Equip1Num")
            TextBox2094.Text = ReadDataView2_1(0, "Equip1Books")
            TextBox2095.Text = ReadDataView2_1(0, "Equip2Name")
            TextBox2096.Text = ReadDataView2_1(0, "Equip2OfficeName")
            Mask2097.Text = ReadDataView2_1(0, "Equip2Mail")
            ComboBox2098.Text = ReadDataView2_1(0, "Equip2Address1")
            TextBox2099.Text = ReadDataView2_1(0, "Equip2Address2")
            TextBox2100.Text = ReadDataView2_1(0, "Equip2Tel")
            TextBox2101.Text = ReadDataView2_1(0, "Equip2Num")
            TextBox2102.Text = ReadDataView2_1(0, "Equip2Books")
            TextBox2103.Text = ReadDataView2_1(0, "Equip3Name")
            TextBox2104.Text = ReadDataView2_1(0, "Equip3OfficeName")
            Mask2105.Text = ReadDataView2_1(0, "Equip3Mail")
            ComboBox2106.Text = ReadDataView2_1(0, "Equip3Address1")
            TextBox2107.Text = ReadDataView2_1(0, "Equip3Address2")
            TextBox2108.Text = ReadDataView2_1(0, "Equip3Tel")
            TextBox2109.Text = ReadDataView2_1(0, "Equip3Num")
            TextBox2110.Text = ReadDataView2_1(0, "Equip3Books")
            TextBox2111.Text = ReadDataView2_1(0, "Equip4Name")
            TextBox2112.Text = ReadDataView2_1(0, "Equip4OfficeName")
            Mask2113.Text = ReadDataView2_1(0, "Equip4Mail")
            ComboBox2114.Text = ReadDataView2_1(0, "Equip4Address1")
            TextBox2115.Text = ReadDataView2_1(0, "Equip4Address2")
            TextBox2116.Text = ReadDataView2_1(0, "Equip4Tel")
            TextBox2117.Text = ReadDataView2_1(0, "Equip4Num")
            TextBox2118.Text = ReadDataView2_1(0, "Equip4Books")
            ' DataView2_1 supplies supervisors 1 and 2, and DataView2_2 supplies 3 and 4. When
            ' only one of these views has a row, only half of the supervisor controls are
            ' refilled.
            ComboBox2119.Text = ReadDataView2_1(0, "Super1Quolification")
            ComboBox2120.Text = ReadDataView2_1(0, "Super1Regist1")
            TextBox2121.Text = ReadDataView2_1(0, "Super1Num1")
            TextBox2122.Text = ReadDataView2_1(0, "Super1Name")
            ComboBox2123.Text = ReadDataView2_1(0, "Super1Office")
            ComboBox2124.Text = ReadDataView2_1(0, "Super1Regist2")
            TextBox2125.Text = ReadDataView2_1(0, "Super1Num2")
            TextBox2126.Text = ReadDataView2_1(0, "Super1OfficeName")
            Mask2127.Text = ReadDataView2_1(0, "Super1Mail")
            ComboBox2128.Text = ReadDataView2_1(0, "Super1Address1")
            TextBox2129.Text = ReadDataView2_1(0, "Super1Address2")
            TextBox2130.Text = ReadDataView2_1(0, "Super1Tel")
            TextBox2131.Text = ReadDataView2_1(0, "Super1Books")
            ComboBox2132.Text = ReadDataView2_1(0, "Super2Quolification")
            ComboBox2133.Text = ReadDataView2_1(0, "Super2Regist1")
            TextBox2134.Text = ReadDataView2_1(0, "Super2Num1")
            TextBox2135.Text = ReadDataView2_1(0, "Super2Name")
            ComboBox2136.Text = ReadDataView2_1(0, "Super2Office")
            ComboBox2137.Text = ReadDataView2_1(0, "Super2Regist2")
            TextBox2138.Text = ReadDataView2_1(0, "Super2Num2")
            TextBox2139.Text = ReadDataView2_1(0, "Super2OfficeName")
            Mask2140.Text = ReadDataView2_1(0, "Super2Mail")
            ComboBox2141.Text = ReadDataView2_1(0, "Super2Address1")
            TextBox2142.Text = ReadDataView2_1(0, "Super2Address2")
            TextBox2143.Text = ReadDataView2_1(0, "Super2Tel")
            TextBox2144.Text = ReadDataView2_1(0, "Super2Books")
        End If

        ' DataView2_2 holds supervisors 3 and 4, the contractor and the note for the same
        ' HousingID.
        DataView2_2.RowFilter = kwd
        maxrw = DataView2_2.Count

        ' Same independent check for DataView2_2. Its maxrw comes from its own Count, read on the
        ' line above.
        If maxrw > 0 Then
            ComboBox2145.Text = ReadDataView2_2(0, "Super3Quolification")
            ComboBox2146.Text = ReadDataView2_2(0, "Super3Regist1")
            TextBox2147.Text = ReadDataView2_2(0, "Super3Num1")
            TextBox2148.Text = ReadDataView2_2(0, "Super3Name")
            ComboBox2149.Text = ReadDataView2_2(0, "Super3Office")
            ComboBox2150.Text = ReadDataView2_2(0, "Super3Regist2")
            TextBox2151.Text = ReadDataView2_2(0, "Super3Num2")
            TextBox2152.Text = ReadDataView2_2(0, "Super3OfficeName")
            Mask2153.Text = ReadDataView2_2(0, "Super3Mail")
            ComboBox2154.Text = ReadDataView2_2(0, "Super3Address1")
            TextBox2155.Text = ReadDataView2_2(0, "Super3Address2")
            TextBox2156.Text = ReadDataView2_2(0, "Super3Tel")
            TextBox2157.Text = ReadDataView2_2(0, "Super3Books")
            ComboBox2158.Text = ReadDataView2_2(0, "Super4Quolification")
            ComboBox2159.Text = ReadDataView2_2(0, "Super4Regist1")
            TextBox2160.Text = ReadDataView2_2(0, "Super4Num1")
            TextBox2161.Text = ReadDataView2_2(0, "Super4Name")
            ComboBox2162.Text = ReadDataView2_2(0, "Super4Office")
            ComboBox2163.Text = ReadDataView2_2(0, "Super4Regist2")
            TextBox2164.Text = ReadDataView2_2(0, "Super4Num2")
            TextBox2165.Text = ReadDataView2_2(0, "Super4OfficeName")
            Mask2166.Text = ReadDataView2_2(0, "Super4Mail")
            ComboBox2167.Text = ReadDataView2_2(0, "Super4Address1")
            TextBox2168.Text = ReadDataView2_2(0, "Super4Address2")
            TextBox2169.Text = ReadDataView2_2(0, "Super4Tel")
            TextBox2170.Text = ReadDataView2_2(0, "Super4Books")
            ' The contractor has one registration pair, ConstRegist and ConstNum, read into
            ' ComboBox2172 and TextBox2173.
            TextBox2171.Text = ReadDataView2_2(0, "ConstName")
            ComboBox2172.Text = ReadDataView2_2(0, "ConstRegist")
            TextBox2173.Text = ReadDataView2_2(0, "ConstNum")
            TextBox2174.Text = ReadDataView2_2(0, "ConstOfficeName")
            Mask2175.Text = ReadDataView2_2(0, "ConstMail")
            ComboBox2176.Text = ReadDataView2_2(0, "ConstAddress1")
            TextBox2177.Text = ReadDataView2_2(0, "ConstAddress2")
            TextBox2178.Text = ReadDataView2_2(0, "ConstTel")
            ' Note ends the load. Nothing here recalculates derived values, unlike Reference03,
            ' which calls ReCalc3.
            TextBox2179.Text = ReadDataView2_2(0, "Note")
        End If
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn of DataView2 as a string, and turns a database null into "".
    ''' This keeps DBNull out of the text controls. rn must be below DataView2.Count. A non-null
    ''' value of another type is converted with CType, so a number comes back as its text form.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        ' The cell is looked up twice, once for the null test and once for the value. The test
        ' must come first, because converting DBNull to String with CType throws
        ' InvalidCastException instead of giving "".
        If IsDBNull(DataView2.Item(rn)(itm)) Then
            ReadDataView2 = ""
        Else
            ' For example, an Integer cell holding 15 returns "15", a Boolean True returns "True",
            ' and a String cell comes back unchanged.
            ReadDataView2 = CType(DataView2.Item(rn)(itm), String)
        End If
    End Function

    ''' <summary>
    ''' Same rule as ReadDataView2, applied to DataView2_1. Keep the three readers in step if the
    ''' null handling changes.
    ''' </summary>
    Private Function ReadDataView2_1(ByVal rn As Integer, ByVal itm As String) As String
        ' Same lookup as ReadDataView2, but rn is bounded by DataView2_1.Count, not DataView2's.
        ' Reference02 passes only 0 and only after checking that Count.
        If IsDBNull(DataView2_1.Item(rn)(itm)) Then
            ReadDataView2_1 = ""
        Else
            ReadDataView2_1 = CType(DataView2_1.Item(rn)(itm), String)
        End If
    End Function


    ''' <summary>
    ''' Same rule as ReadDataView2, applied to DataView2_2.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        ' Same lookup against DataView2_2, with rn bounded by DataView2_2.Count.
        If IsDBNull(DataView2_2.Item(rn)(itm)) Then
            ReadDataView2_2 = ""
        Else
            ReadDataView2_2 = CType(DataView2_2.Item(rn)(itm), String)
        End If
    End Function


    ''' <summary>
    ''' Loads the site and building data of the application whose HousingID equals SelectIndex from
    ''' DataView3, then recalculates the derived site figures. Only the first matching row is used.
    ''' With no match, nothing is loaded and ReCalc3 is not run, so the panel keeps whatever it held
    ''' before.
    ''' </summary>
    Private Sub Reference03()
        Dim kwd As String
        ' This builds the same filter text as Reference02, so SelectIndex 7 gives "HousingID = 7"
        ' here too. Both methods read SelectIndex when called, so changing it between the two
        ' calls loads two different applications into the two panels.
        kwd = "HousingID = " & CType(SelectIndex, String)

        ' RowFilter stays applied to DataView3 after this method returns.
        DataView3.RowFilter = kwd
        Dim maxrw As Integer
        maxrw = DataView3.Count

        ' Row 0 is whichever row the view lists first under its current Sort. A second match, for
        ' example with Count = 2, is never read.
        If maxrw > 0 Then
            ' Address columns go straight into the combo and text box pairs as text.
            ComboBox3001.Text = ReadDataView3(0, "Address0101")
            TextBox3002.Text = ReadDataView3(0, "Address0102")
            ComboBox3003.Text = ReadDataView3(0, "Address0201")
            TextBox3004.Text = ReadDataView3(0, "Address0202")
            ' CityPlan, Fire, ConstClass, SpecialCase and SpecialCaseClass are read as integers
            ' and shown as text in labels.
            Label3005.Text = CType(ReadDataView3int(0, "CityPlan"), String)
            Label3011.Text = CType(ReadDataView3int(0, "Fire"), String)
            ' Fire4 follows the same integer-as-text route as CityPlan and Fire, while Fire4Name
            ' next to it is read as plain text.
            Label3000fire4.Text = CType(ReadDataView3int(0, "Fire4"), String)
            Label3000fire4name.Text = ReadDataView3(0, "Fire4Name")
            TextBox3015.Text = ReadDataView3(0, "OtherAddress")
            ' Numeric columns go through ReadDataView3dbl or ReadDataView3int into Value, not
            ' Text, so the Number controls receive numbers rather than strings.
            Number3016.Value = ReadDataView3dbl(0, "LoadWidth")
            Number3017.Value = ReadDataView3dbl(0, "LoadLength")
            ' SiteArea0101 to 0104 fill 3018 to 3021 and SiteArea0201 to 0204 fill 3022 to 3025,
            ' one value per site area use.
            Number3018.Value = ReadDataView3dbl(0, "SiteArea0101")
            Number3019.Value = ReadDataView3dbl(0, "SiteArea0102")
            Number3020.Value = ReadDataView3dbl(0, "SiteArea0103")
            Number3021.Value = ReadDataView3dbl(0, "SiteArea0104")
            Number3022.Value = ReadDataView3dbl(0, "SiteArea0201")
            Number3023.Value = ReadDataView3dbl(0, "SiteArea0202")
            Number3024.Value = ReadDataView3dbl(0, "SiteArea0203")
            Number3025.Value = ReadDataView3dbl(0, "SiteArea0204")
            ' SiteAreaUse01 to 04 go into the combos as text. A value missing from a combo's list
            ' is still assigned through Text.
            ComboBox3026.Text = ReadDataView3(0, "SiteAreaUse01")
            ComboBox3027.Text = ReadDataView3(0, "SiteAreaUse02")
            ComboBox3028.Text = ReadDataView3(0, "SiteAreaUse03")
            ComboBox3029.Text = ReadDataView3(0, "SiteAreaUse04")
            Number3030.Value = ReadDataView3dbl(0, "SiteAreaCapacity1")
            Number3031.Value = ReadDataView3dbl(0, "SiteAreaCapacity2")
            Number3032.Value = ReadDataView3dbl(0, "SiteAreaCapacity3")
            Number3033.Value = ReadDataView3dbl(0, "SiteAreaCapacity4")
            Number3034.Value = ReadDataView3dbl(0, "SiteAreaRatio1")
            Number3035.Value = ReadDataView3dbl(0, "SiteAreaRatio2")
            Number3036.Value = ReadDataView3dbl(0, "SiteAreaRatio3")
            Number3037.Value = ReadDataView3dbl(0, "SiteAreaRatio4")
            ' 3040 and 3041 take the whole-site capacity and ratio. 3038 and 3039, between them
            ' and the per-use ratios, are not assigned here.
            Number3040.Value = ReadDataView3dbl(0, "SiteAreaCapacity")
            Number3041.Value = ReadDataView3dbl(0, "SiteAreaRatio")
            TextBox3042.Text = ReadDataView3(0, "SiteAreaNote")
            TextBox3043.Text = ReadDataView3(0, "MainUseClass")
            ComboBox3044.Text = ReadDataView3(0, "MainUseName")
            ' The ConstClass code is shown as text in Label3045.
            Label3045.Text = CType(ReadDataView3int(0, "ConstClass"), String)
            ' Area pairs land in consecutive controls, with gaps between the pairs: 3052–3053,
            ' 3056–3057, 3059–3060, 3062–3063, 3065–3066 and 3068–3069. Column suffix 1 goes to
            ' the lower number and suffix 2 to the higher.
            Number3052.Value = ReadDataView3dbl(0, "ConstAreaArea1")
            Number3053.Value = ReadDataView3dbl(0, "ConstAreaArea2")
            Number3056.Value = ReadDataView3dbl(0, "TotalAreaAll1")
            Number3057.Value = ReadDataView3dbl(0, "TotalAreaAll2")
            Number3059.Value = ReadDataView3dbl(0, "TotalAreaUnder1")
            Number3060.Value = ReadDataView3dbl(0, "TotalAreaUnder2")
            Number3062.Value = ReadDataView3dbl(0, "TotalAreaCommon1")
            Number3063.Value = ReadDataView3dbl(0, "TotalAreaCommon2")
            Number3065.Value = ReadDataView3dbl(0, "TotalAreaGarage1")
            Number3066.Value = ReadDataView3dbl(0, "TotalAreaGarage2")
            Number3068.Value = ReadDataView3dbl(0, "TotalAreaResidence1")
            Number3069.Value = ReadDataView3dbl(0, "TotalAreaResidence2")
            ' BuildingNumb and BuildingOther use ReadDataView3int, as do the four layer counts
            ' from 3077. Heights 3075 and 3076 use ReadDataView3dbl.
            Number3073.Value = ReadDataView3int(0, "BuildingNumb")
            Number3074.Value = ReadDataView3int(0, "BuildingOther")
            Number3075.Value = ReadDataView3dbl(0, "BuildingHeight1")
            Number3076.Value = ReadDataView3dbl(0, "BuildingHeight2")
            Number3077.Value = ReadDataView3int(0, "BuildingLayer0101")
            Number3078.Value = ReadDataView3int(0, "BuildingLayer0102")
            Number3079.Value = ReadDataView3int(0, "BuildingLayer0201")
            Number3080.Value = ReadDataView3int(0, "BuildingLayer0202")
            ' The two BuildingStructure columns go into their combos as text.
            ComboBox3081.Text = ReadDataView3(0, "BuildingStructure1")
            ComboBox3082.Text = ReadDataView3(0, "BuildingStructure2")
            ' SpecialCase and SpecialCaseClass codes are shown as text in Label3083 and Label3085.
            Label3083.Text = CType(ReadDataView3int(0, "SpecialCase"), String)
            Label3085.Text = CType(ReadDataView3int(0, "SpecialCaseClass"), String)
            TextBox3088.Text = ReadDataView3(0, "Permission")
            ' Dates are stored as separate year, month and day columns and copied as text. Nothing
            ' here parses or combines them.
            TextBox3090.Text = ReadDataView3(0, "StartDateYear")
            TextBox3091.Text = ReadDataView3(0, "StartDateMonth")
            TextBox3092.Text = ReadDataView3(0, "StartDateDay")
            TextBox3093.Text = ReadDataView3(0, "CompletDateYear")
            TextBox3094.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox3095.Text = ReadDataView3(0, "CompletDateDay")
            ' Special date 1 is a number combo followed by year, month, day and name. Dates 2 and
            ' 3 repeat that layout at 3101 and 3106.
            ComboBox3096.Text = ReadDataView3(0, "SpecDate01Num")
            TextBox3097.Text = ReadDataView3(0, "SpecDate01Year")
            TextBox3098.Text = ReadDataView3(0, "SpecDate01Month")
            TextBox3099.Text = ReadDataView3(0, "SpecDate01Day")
            TextBox3100.Text = ReadDataView3(0, "SpecDate01Name")
            ComboBox3101.Text = ReadDataView3(0, "SpecDate02Num")
            TextBox3102.Text = ReadDataView3(0, "SpecDate02Year")
            TextBox3103.Text = ReadDataView3(0, "SpecDate02Month")
            TextBox3104.Text = ReadDataView3(0, "SpecDate02Day")
            TextBox3105.Text = ReadDataView3(0, "SpecDate02Name")
            ComboBox3106.Text = ReadDataView3(0, "SpecDate03Num")
            TextBox3107.Text = ReadDataView3(0, "SpecDate03Year")
            TextBox3108.Text = ReadDataView3(0, "SpecDate03Month")
            TextBox3109.Text = ReadDataView3(0, "SpecDate03Day")
            TextBox3110.Text = ReadDataView3(0, "SpecDate03Name")
            ' Other is the last field read, so every control is set before ReCalc3 runs below.
            TextBox3111.Text = ReadDataView3(0, "Other")

            ' ReCalc3 runs after every field above is set, so it works from the loaded values.
            ' Moving this call earlier would let it compute from values left over from the
            ' previous application.
            Call ReCalc3()
        End If
    End Sub


End Class
