' Manages the input panels of a housing application form: it blanks them, fills them from one
' selected record, and keeps a group of usage check boxes in step with a bit mask. ClearPanel
' blanks a panel's controls by panel number. Reference01, Reference02 and Reference03 each set the
' shared DataViews' RowFilter to "HousingID = " & SelectIndex and copy row 0 of each view into
' controls through per-view Read helpers that turn DBNull into "". Each filter stays set after the
' call returns. Option Strict Off lets column values and SelectIndex convert to text implicitly.
' The usage state lives as a number in Label306.Text: SetCheckBox02 toggles one bit of it and
' SetCheckBox02Sub redraws the boxes from it.
Option Strict Off
Option Explicit On

Imports System.Data		'ADO.NET
Imports System.ComponentModel		'「プロパティ」の表示用
Imports C1.Win.C1FlexGrid
Imports System.Resources
Imports GrapeCity.Win.Input

Partial Public Class AppliForm07
	Inherits System.Windows.Forms.Form

	'パネル01
	'オーナー入力　クリア
	Private Sub ClearPanel(ByVal n As Integer)
		' Panel numbers other than 1 to 4 match no Case and leave every control untouched.
		Select Case n
			Case 1
				TextBox101.Text = ""
				TextBox102.Text = ""
				TextBox103.Text = ""
				TextBox104.Text = ""
				TextBox105.Text = ""
				TextBox106.Text = ""
				TextBox107.Text = ""
				TextBox108.Text = ""
				Label100item.Text = ""
				' Passing 0 matches no Case in SetCheckBox01, so all five panel-1 check boxes end
				' up unchecked.
				SetCheckBox01(0)
			' Panel 2 blanks every control from 2001 to 2163, the same set Reference02 fills.
			' Reference02 writes nothing for a view with no matching row, so clearing first keeps
			' an earlier record's values from showing.
			Case 2
				TextBox2002.Text = ""
				Edit2001.Text = ""
				Mask2003.Text = ""
				ComboBox2004.Text = ""
				TextBox2005.Text = ""
				TextBox2006.Text = ""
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
				ComboBox2071.Text = ""
				ComboBox2072.Text = ""
				TextBox2073.Text = ""
				TextBox2074.Text = ""
				ComboBox2075.Text = ""
				ComboBox2076.Text = ""
				TextBox2077.Text = ""
				TextBox2078.Text = ""
				Mask2079.Text = ""
				ComboBox2080.Text = ""
				TextBox2081.Text = ""
				TextBox2082.Text = ""
				TextBox2083.Text = ""
				ComboBox2084.Text = ""
				ComboBox2085.Text = ""
				TextBox2086.Text = ""
				TextBox2087.Text = ""
				ComboBox2088.Text = ""
				ComboBox2089.Text = ""
				TextBox2090.Text = ""
				TextBox2091.Text = ""
				Mask2092.Text = ""
				ComboBox2093.Text = ""
				TextBox2094.Text = ""
				TextBox2095.Text = ""
				TextBox2096.Text = ""
				ComboBox2097.Text = ""
				ComboBox2098.Text = ""
				TextBox2099.Text = ""
				TextBox2100.Text = ""
				ComboBox2101.Text = ""
				ComboBox2102.Text = ""
				TextBox2103.Text = ""
				TextBox2104.Text = ""
				Mask2105.Text = ""
				ComboBox2106.Text = ""
				TextBox2107.Text = ""
				TextBox2108.Text = ""
				TextBox2109.Text = ""
				ComboBox2110.Text = ""
				ComboBox2111.Text = ""
				TextBox2112.Text = ""
				TextBox2113.Text = ""
				ComboBox2114.Text = ""
				ComboBox2115.Text = ""
				TextBox2116.Text = ""
				TextBox2117.Text = ""
				Mask2118.Text = ""
				ComboBox2119.Text = ""
				TextBox2120.Text = ""
				TextBox2121.Text = ""
				TextBox2122.Text = ""
				TextBox2123.Text = ""
				TextBox2124.Text = ""
				Mask2125.Text = ""
				ComboBox2126.Text = ""
				TextBox2127.Text = ""
				TextBox2128.Text = ""
				TextBox2129.Text = ""
				TextBox2130.Text = ""
				TextBox2131.Text = ""
				TextBox2132.Text = ""
				Mask2133.Text = ""
				ComboBox2134.Text = ""
				TextBox2135.Text = ""
				TextBox2136.Text = ""
				TextBox2137.Text = ""
				TextBox2138.Text = ""
				TextBox2139.Text = ""
				TextBox2140.Text = ""
				Mask2141.Text = ""
				ComboBox2142.Text = ""
				TextBox2143.Text = ""
				TextBox2144.Text = ""
				TextBox2145.Text = ""
				TextBox2146.Text = ""
				TextBox2147.Text = ""
				TextBox2148.Text = ""
				Mask2149.Text = ""
				ComboBox2150.Text = ""
				TextBox2151.Text = ""
				TextBox2152.Text = ""
				TextBox2153.Text = ""
				TextBox2154.Text = ""
				TextBox2155.Text = ""
				ComboBox2156.Text = ""
				TextBox2157.Text = ""
				TextBox2158.Text = ""
				Mask2159.Text = ""
				ComboBox2160.Text = ""
				TextBox2161.Text = ""
				TextBox2162.Text = ""
				TextBox2163.Text = ""

			' Label306 must be blanked before SetCheckBox02(0) runs. The empty label is then read
			' as mask 0, and 0 toggles no bit, so Label306 ends as "0" with all seven usage boxes
			' unchecked. In the reverse order the old mask would be redrawn.
			Case 3
				ComboBox301.Text = ""
				TextBox302.Text = ""
				ComboBox303.Text = ""
				TextBox304.Text = ""
				ComboBox305.Text = ""
				Label306.Text = ""
				SetCheckBox02(0)
				TextBox307.Text = ""
				TextBox308.Text = ""
				TextBox309.Text = ""
				TextBox310.Text = ""
				TextBox311.Text = ""
				ComboBox312.Text = ""
				TextBox313.Text = ""
				TextBox314.Text = ""
				TextBox315.Text = ""
				TextBox316.Text = ""
				TextBox317.Text = ""
				TextBox318.Text = ""
				TextBox319.Text = ""
				TextBox320.Text = ""
				TextBox321.Text = ""
				TextBox322.Text = ""
				Number323.Text = ""
				ComboBox324.Text = ""
				ComboBox325.Text = ""
				TextBox326.Text = ""
				TextBox327.Text = ""
				ComboBox328.Text = ""
				ComboBox329.Text = ""
				TextBox330.Text = ""
				TextBox331.Text = ""
				TextBox332.Text = ""
				TextBox333.Text = ""
				TextBox334.Text = ""
				TextBox335.Text = ""
				TextBox336.Text = ""
				TextBox337.Text = ""
				ComboBox338.Text = ""
				ComboBox339.Text = ""
				TextBox340.Text = ""
				TextBox341.Text = ""
				TextBox342.Text = ""
				TextBox343.Text = ""
				TextBox344.Text = ""
				TextBox345.Text = ""
				TextBox346.Text = ""
				TextBox347.Text = ""
				TextBox348.Text = ""
				TextBox349.Text = ""
				TextBox350.Text = ""

			' Panel 4 holds the 54 text boxes TextBox401 through TextBox454, and all of them are
			' blanked.
			Case 4
				TextBox401.Text = ""
				TextBox402.Text = ""
				TextBox403.Text = ""
				TextBox404.Text = ""
				TextBox405.Text = ""
				TextBox406.Text = ""
				TextBox407.Text = ""
				TextBox408.Text = ""
				TextBox409.Text = ""
				TextBox410.Text = ""
				TextBox411.Text = ""
				TextBox412.Text = ""
				TextBox413.Text = ""
				TextBox414.Text = ""
				TextBox415.Text = ""
				TextBox416.Text = ""
				TextBox417.Text = ""
				TextBox418.Text = ""
				TextBox419.Text = ""
				TextBox420.Text = ""
				TextBox421.Text = ""
				TextBox422.Text = ""
				TextBox423.Text = ""
				TextBox424.Text = ""
				TextBox425.Text = ""
				TextBox426.Text = ""
				TextBox427.Text = ""
				TextBox428.Text = ""
				TextBox429.Text = ""
				TextBox430.Text = ""
				TextBox431.Text = ""
				TextBox432.Text = ""
				TextBox433.Text = ""
				TextBox434.Text = ""
				TextBox435.Text = ""
				TextBox436.Text = ""
				TextBox437.Text = ""
				TextBox438.Text = ""
				TextBox439.Text = ""
				TextBox440.Text = ""
				TextBox441.Text = ""
				TextBox442.Text = ""
				TextBox443.Text = ""
				TextBox444.Text = ""
				TextBox445.Text = ""
				TextBox446.Text = ""
				TextBox447.Text = ""
				TextBox448.Text = ""
				TextBox449.Text = ""
				TextBox450.Text = ""
				TextBox451.Text = ""
				TextBox452.Text = ""
				TextBox453.Text = ""
				TextBox454.Text = ""

		End Select
	End Sub

	'パネル01への転記
	Private Sub Reference01()
		Dim cn As Integer
		Dim str_item, str_filter As String

        ' SelectIndex is joined into the filter text, so an id of 12 gives "HousingID = 12". The
        ' filter remains on DataView1 after this method, so later reads of DataView1 see only this
        ' record's rows.
        str_filter = "HousingID = " & SelectIndex
        DataView1.RowFilter = str_filter
        cn = DataView1.Count

        ' Only the first matching row is used. With no match, the three boxes keep their previous
        ' text unless ClearPanel(1) has blanked them.
        If cn > 0 Then
            TextBox101.Text = ReadDataView1(0, "Director")  '届出先
            TextBox105.Text = ReadDataView1(0, "Applicant") '申請者
            TextBox106.Text = ReadDataView1(0, "Applicant2")     '建主
        End If

        ' The same filter is put on DataView2_1, which Reference02 also filters by this id to read
        ' the equipment and supervisor columns.
        str_filter = "HousingID = " & SelectIndex
        DataView2_1.RowFilter = str_filter
        cn = DataView2_1.Count

        If cn > 0 Then
            ' Only the Super1Name column is read here. When it is DBNull, both TextBox107 and
            ' TextBox108 are blanked. When it has a value, TextBox108 keeps whatever it held
            ' before.
            If IsDBNull(DataView2_1.Item(0).Item("Super1Name")) Then    '監理者
                TextBox107.Text = ""
                TextBox108.Text = ""
            Else
                TextBox107.Text = DataView2_1.Item(0).Item("Super1Name")
            End If
        End If

    End Sub
	''' <summary>
	''' Returns column itm of filtered row rn as text, with DBNull giving "". rn must be below the
	''' view's Count, or the indexer throws, which is why callers test cn &gt; 0 before reading row
	''' 0. A non-string value, such as the number 5, becomes "5" through late-bound conversion.
	''' </summary>
	Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
		If IsDBNull(DataView1.Item(rn).Item(itm)) Then
			ReadDataView1 = ""
		Else
			ReadDataView1 = DataView1.Item(rn).Item(itm)
		End If
	End Function

	'パネル02への転記
	Private Sub Reference02()
		Dim cn As Integer
		Dim str_item, str_filter As String

        ' The three views are filtered and counted separately, and each block runs only when its
        ' own view matches. A record missing from one table therefore fills only part of panel 2.
        str_filter = "HousingID = " & SelectIndex
        DataView2.RowFilter = str_filter
        cn = DataView2.Count

        If cn > 0 Then
            ' Controls are matched to columns by name, not by their numbering order. For example,
            ' OwnerTel goes to TextBox2006 and OwnerAddress2 goes to TextBox2005.
            Edit2001.Text = ReadDataView2(0, "OwnerName")                   'オーナー
            TextBox2002.Text = ReadDataView2(0, "OwnerKana")                    'オーナーフリガナ
            Mask2003.Text = ReadDataView2(0, "OwnerMail")                   'Mail
            ComboBox2004.Text = ReadDataView2(0, "OwnerAddress1")           'Address1
            TextBox2006.Text = ReadDataView2(0, "OwnerTel")                 'Tel
            TextBox2005.Text = ReadDataView2(0, "OwnerAddress2")        'Address2
            ComboBox2007.Text = ReadDataView2(0, "RepreQuolification")      '代理人
            ComboBox2008.Text = ReadDataView2(0, "RepreRegist1")            '登録
            TextBox2009.Text = ReadDataView2(0, "RepreNum1")                'No
            TextBox2010.Text = ReadDataView2(0, "RepreName")                '氏名
            ComboBox2011.Text = ReadDataView2(0, "RepreOffice")             '建築士事務所
            ComboBox2012.Text = ReadDataView2(0, "RepreRegist2")            '登録
            TextBox2013.Text = ReadDataView2(0, "RepreNum2")                'NO
            TextBox2014.Text = ReadDataView2(0, "RepreOfficeName")          '名称
            Mask2015.Text = ReadDataView2(0, "RepreMail")                   'Mail
            ComboBox2016.Text = ReadDataView2(0, "RepreAddress1")           'Address1
            TextBox2017.Text = ReadDataView2(0, "RepreAddress2")            'Address2
            TextBox2018.Text = ReadDataView2(0, "RepreTel")                 'Tel
            ComboBox2019.Text = ReadDataView2(0, "Designer1Quolification")  '設計者
            ComboBox2020.Text = ReadDataView2(0, "Designer1Regist1")        '登録
            TextBox2021.Text = ReadDataView2(0, "Designer1Num1")            'No
            TextBox2022.Text = ReadDataView2(0, "Designer1Name")            '氏名
            ComboBox2023.Text = ReadDataView2(0, "Designer1Office")         '事務所
            ComboBox2024.Text = ReadDataView2(0, "Designer1Regist2")        '登録
            TextBox2025.Text = ReadDataView2(0, "Designer1Num2")            'NO
            TextBox2026.Text = ReadDataView2(0, "Designer1OfficeName")      '名称
            Mask2027.Text = ReadDataView2(0, "Designer1Mail")
            ComboBox2028.Text = ReadDataView2(0, "Designer1Address1")
            TextBox2029.Text = ReadDataView2(0, "Designer1Address2")
            TextBox2030.Text = ReadDataView2(0, "Designer1Tel")
            TextBox2031.Text = ReadDataView2(0, "Designer1Books")           '分担
            ComboBox2032.Text = ReadDataView2(0, "Designer2Quolification")        '設計者
            ComboBox2033.Text = ReadDataView2(0, "Designer2Regist1")        '登録
            TextBox2034.Text = ReadDataView2(0, "Designer2Num1")            'No
            TextBox2035.Text = ReadDataView2(0, "Designer2Name")            '氏名
            ComboBox2036.Text = ReadDataView2(0, "Designer2Office")         '事務所
            ComboBox2037.Text = ReadDataView2(0, "Designer2Regist2")        '登録
            TextBox2038.Text = ReadDataView2(0, "Designer2Num2")            'NO
            TextBox2039.Text = ReadDataView2(0, "Designer2OfficeName")      '名称
            Mask2040.Text = ReadDataView2(0, "Designer2Mail")
            ComboBox2041.Text = ReadDataView2(0, "Designer2Address1")
            TextBox2042.Text = ReadDataView2(0, "Designer2Address2")
            TextBox2043.Text = ReadDataView2(0, "Designer2Tel")
            TextBox2044.Text = ReadDataView2(0, "Designer2Books")           '分担
            ComboBox2045.Text = ReadDataView2(0, "Designer3Quolification")        '設計者
            ComboBox2046.Text = ReadDataView2(0, "Designer3Regist1")        '登録
            TextBox2047.Text = ReadDataView2(0, "Designer3Num1")            'No
            TextBox2048.Text = ReadDataView2(0, "Designer3Name")            '氏名
            ComboBox2049.Text = ReadDataView2(0, "Designer3Office")         '事務所
            ComboBox2050.Text = ReadDataView2(0, "Designer3Regist2")        '登録
            TextBox2051.Text = ReadDataView2(0, "Designer3Num2")            'NO
            TextBox2052.Text = ReadDataView2(0, "Designer3OfficeName")      '名称
            Mask2053.Text = ReadDataView2(0, "Designer3Mail")
            ComboBox2054.Text = ReadDataView2(0, "Designer3Address1")
            TextBox2055.Text = ReadDataView2(0, "Designer3Address2")
            TextBox2056.Text = ReadDataView2(0, "Designer3Tel")
            TextBox2057.Text = ReadDataView2(0, "Designer3Books")           '分担
            ComboBox2058.Text = ReadDataView2(0, "Designer4Quolification")        '設計者
            ComboBox2059.Text = ReadDataView2(0, "Designer4Regist1")        '登録
            TextBox2060.Text = ReadDataView2(0, "Designer4Num1")            'No
            TextBox2061.Text = ReadDataView2(0, "Designer4Name")            '氏名
            ComboBox2062.Text = ReadDataView2(0, "Designer4Office")         '事務所
            ComboBox2063.Text = ReadDataView2(0, "Designer4Regist2")        '登録
            TextBox2064.Text = ReadDataView2(0, "Designer4Num2")            'NO
            TextBox2065.Text = ReadDataView2(0, "Designer4OfficeName")      '名称
            Mask2066.Text = ReadDataView2(0, "Designer4Mail")
            ComboBox2067.Text = ReadDataView2(0, "Designer4Address1")
            TextBox2068.Text = ReadDataView2(0, "Designer4Address2")
            TextBox2069.Text = ReadDataView2(0, "Designer4Tel")
            TextBox2070.Text = ReadDataView2(0, "Designer4Books")           '分担
        End If

        ' The filter string built above is reused. DataView2_1 may already hold this filter from
        ' Reference01, and setting it again gives the same rows.
        DataView2_1.RowFilter = str_filter
        cn = DataView2_1.Count
        If cn > 0 Then
            ' The equipment groups fill controls 2123 to 2154, which come after the Super3 and
            ' Super4 controls in numbering. Their source is still DataView2_1, not DataView2_2.
            TextBox2123.Text = ReadDataView2_1(0, "Equip1Name")           '項目
            TextBox2124.Text = ReadDataView2_1(0, "Equip1OfficeName")
            Mask2125.Text = ReadDataView2_1(0, "Equip1Mail")
            ComboBox2126.Text = ReadDataView2_1(0, "Equip1Address1")
            TextBox2127.Text = ReadDataView2_1(0, "Equip1Address2")
            TextBox2128.Text = ReadDataView2_1(0, "Equip1Tel")
            TextBox2129.Text = ReadDataView2_1(0, "Equip1Num")
            TextBox2130.Text = ReadDataView2_1(0, "Equip1Books")
            TextBox2131.Text = ReadDataView2_1(0, "Equip2Name")           '項目
            TextBox2132.Text = ReadDataView2_1(0, "Equip2OfficeName")
            Mask2133.Text = ReadDataView2_1(0, "Equip2Mail")
            ComboBox2134.Text = ReadDataView2_1(0, "Equip2Address1")
            TextBox2135.Text = ReadDataView2_1(0, "Equip2Address2")
            TextBox2136.Text = ReadDataView2_1(0, "Equip2Tel")
            TextBox2137.Text = ReadDataView2_1(0, "Equip2Num")
            TextBox2138.Text = ReadDataView2_1(0, "Equip2Books")
            TextBox2139.Text = ReadDataView2_1(0, "Equip3Name")           '項目
            TextBox2140.Text = ReadDataView2_1(0, "Equip3OfficeName")
            Mask2141.Text = ReadDataView2_1(0, "Equip3Mail")
            ComboBox2142.Text = ReadDataView2_1(0, "Equip3Address1")
            TextBox2143.Text = ReadDataView2_1(0, "Equip3Address2")
            TextBox2144.Text = ReadDataView2_1(0, "Equip3Tel")
            TextBox2145.Text = ReadDataView2_1(0, "Equip3Num")
            TextBox2146.Text = ReadDataView2_1(0, "Equip3Books")
            TextBox2147.Text = ReadDataView2_1(0, "Equip4Name")           '項目
            TextBox2148.Text = ReadDataView2_1(0, "Equip4OfficeName")
            Mask2149.Text = ReadDataView2_1(0, "Equip4Mail")
            ComboBox2150.Text = ReadDataView2_1(0, "Equip4Address1")
            TextBox2151.Text = ReadDataView2_1(0, "Equip4Address2")
            TextBox2152.Text = ReadDataView2_1(0, "Equip4Tel")
            TextBox2153.Text = ReadDataView2_1(0, "Equip4Num")
            TextBox2154.Text = ReadDataView2_1(0, "Equip4Books")

            ' Supervisors 1 and 2 come from DataView2_1, while supervisors 3 and 4 come from
            ' DataView2_2 below. A change to supervisor columns must target the right view.
            ComboBox2071.Text = ReadDataView2_1(0, "Super1Quolification")   '項目
            ComboBox2072.Text = ReadDataView2_1(0, "Super1Regist1")         '構造設計
            TextBox2073.Text = ReadDataView2_1(0, "Super1Num1")             'No
            TextBox2074.Text = ReadDataView2_1(0, "Super1Name")             '氏名
            ComboBox2075.Text = ReadDataView2_1(0, "Super1Office")          '事務所
            ComboBox2076.Text = ReadDataView2_1(0, "Super1Regist2")         '登録
            TextBox2077.Text = ReadDataView2_1(0, "Super1Num2")             'No
            TextBox2078.Text = ReadDataView2_1(0, "Super1OfficeName")       '名称
            Mask2079.Text = ReadDataView2_1(0, "Super1Mail")                'Mail
            ComboBox2080.Text = ReadDataView2_1(0, "Super1Address1")        'Address1
            TextBox2081.Text = ReadDataView2_1(0, "Super1Address2")         'Address2
            TextBox2082.Text = ReadDataView2_1(0, "Super1Tel")              'tel
            TextBox2083.Text = ReadDataView2_1(0, "Super1Books")            '分担
            ComboBox2084.Text = ReadDataView2_1(0, "Super2Quolification")   '項目
            ComboBox2085.Text = ReadDataView2_1(0, "Super2Regist1")         '構造設計
            TextBox2086.Text = ReadDataView2_1(0, "Super2Num1")             'No
            TextBox2087.Text = ReadDataView2_1(0, "Super2Name")             '氏名
            ComboBox2088.Text = ReadDataView2_1(0, "Super2Office")          '事務所
            ComboBox2089.Text = ReadDataView2_1(0, "Super2Regist2")         '登録
            TextBox2090.Text = ReadDataView2_1(0, "Super2Num2")             'No
            TextBox2091.Text = ReadDataView2_1(0, "Super2OfficeName")       '名称
            Mask2092.Text = ReadDataView2_1(0, "Super2Mail")                'Mail
            ComboBox2093.Text = ReadDataView2_1(0, "Super2Address1")        'Address1
            TextBox2094.Text = ReadDataView2_1(0, "Super2Address2")         'Address2
            TextBox2095.Text = ReadDataView2_1(0, "Super2Tel")              'tel
            TextBox2096.Text = ReadDataView2_1(0, "Super2Books")            '分担
        End If

        ' DataView2_2 carries supervisors 3 and 4, the constructor block and the note.
        DataView2_2.RowFilter = str_filter
        cn = DataView2_2.Count

        If cn > 0 Then
            ComboBox2097.Text = ReadDataView2_2(0, "Super3Quolification")   '項目
            ComboBox2098.Text = ReadDataView2_2(0, "Super3Regist1")         '構造設計
            TextBox2099.Text = ReadDataView2_2(0, "Super3Num1")             'No
            TextBox2100.Text = ReadDataView2_2(0, "Super3Name")             '氏名
            ComboBox2101.Text = ReadDataView2_2(0, "Super3Office")          '事務所
            ComboBox2102.Text = ReadDataView2_2(0, "Super3Regist2")         '登録
            TextBox2103.Text = ReadDataView2_2(0, "Super3Num2")             'No
            TextBox2104.Text = ReadDataView2_2(0, "Super3OfficeName")       '名称
            Mask2105.Text = ReadDataView2_2(0, "Super3Mail")                'Mail
            ComboBox2106.Text = ReadDataView2_2(0, "Super3Address1")        'Address1
            TextBox2107.Text = ReadDataView2_2(0, "Super3Address2")         'Address2
            TextBox2108.Text = ReadDataView2_2(0, "Super3Tel")              'tel
            TextBox2109.Text = ReadDataView2_2(0, "Super3Books")            '分担
            ComboBox2110.Text = ReadDataView2_2(0, "Super4Quolification")   '項目
            ComboBox2111.Text = ReadDataView2_2(0, "Super4Regist1")         '構造設計
            TextBox2112.Text = ReadDataView2_2(0, "Super4Num1")             'No
            TextBox2113.Text = ReadDataView2_2(0, "Super4Name")             '氏名
            ComboBox2114.Text = ReadDataView2_2(0, "Super4Office")          '事務所
            ComboBox2115.Text = ReadDataView2_2(0, "Super4Regist2")         '登録
            TextBox2116.Text = ReadDataView2_2(0, "Super4Num2")             'No
            TextBox2117.Text = ReadDataView2_2(0, "Super4OfficeName")       '名称
            Mask2118.Text = ReadDataView2_2(0, "Super4Mail")                'Mail
            ComboBox2119.Text = ReadDataView2_2(0, "Super4Address1")        'Address1
            TextBox2120.Text = ReadDataView2_2(0, "Super4Address2")         'Address2
            TextBox2121.Text = ReadDataView2_2(0, "Super4Tel")              'tel
            TextBox2122.Text = ReadDataView2_2(0, "Super4Books")            '分担
            ' The constructor block has one registration and number pair, unlike the two-pair
            ' layout used for designers and supervisors.
            TextBox2155.Text = ReadDataView2_2(0, "ConstName")                '施工者	氏名
            ComboBox2156.Text = ReadDataView2_2(0, "ConstRegist")             '        登録
            TextBox2157.Text = ReadDataView2_2(0, "ConstNum")                 '        No
            TextBox2158.Text = ReadDataView2_2(0, "ConstOfficeName")          '        名称
            Mask2159.Text = ReadDataView2_2(0, "ConstMail")                   '        Mail
            ComboBox2160.Text = ReadDataView2_2(0, "ConstAddress1")           '        Address1
            TextBox2161.Text = ReadDataView2_2(0, "ConstAddress2")            '        Address2
            TextBox2162.Text = ReadDataView2_2(0, "ConstTel")                 '        tel
            TextBox2163.Text = ReadDataView2_2(0, "Note")                     '        備考
        End If
    End Sub
    ''' <summary>
    ''' Same as ReadDataView1 but reads DataView2, so rn must be below DataView2.Count under its
    ''' current filter.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2.Item(rn).Item(itm)) Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = DataView2.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Reads DataView2_1 under whatever filter was last set on it, by Reference01 or Reference02.
    ''' </summary>
    Private Function ReadDataView2_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2_1.Item(rn).Item(itm)) Then
            ReadDataView2_1 = ""
        Else
            ReadDataView2_1 = DataView2_1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Reads DataView2_2, and the caller guarantees row 0 exists by checking its count first.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2_2.Item(rn).Item(itm)) Then
            ReadDataView2_2 = ""
        Else
            ReadDataView2_2 = DataView2_2.Item(rn).Item(itm)
        End If
    End Function

    'パネル03への転記
    Private Sub Reference03()
        Dim cn As Integer
        Dim str_item, str_filter As String

        ' Only the two address pairs and the start and completion date parts are filled here. The
        ' usage mask in Label306 and the other panel-3 boxes are not read from DataView3.
        str_filter = "HousingID = " & SelectIndex
        DataView3.RowFilter = str_filter
        cn = DataView3.Count

        If cn > 0 Then
            ComboBox301.Text = ReadDataView3(0, "Address0101")
            TextBox302.Text = ReadDataView3(0, "Address0102")
            ComboBox303.Text = ReadDataView3(0, "Address0201")
            TextBox304.Text = ReadDataView3(0, "Address0202")

            ' Year, month and day sit in separate columns and are copied as plain text, with no
            ' date check.
            TextBox313.Text = ReadDataView3(0, "StartDateYear")
            TextBox314.Text = ReadDataView3(0, "StartDateMonth")
            TextBox315.Text = ReadDataView3(0, "StartDateDay")
            TextBox316.Text = ReadDataView3(0, "CompletDateYear")
            TextBox317.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox318.Text = ReadDataView3(0, "CompletDateDay")

        End If
    End Sub
    ''' <summary>
    ''' Same DBNull-to-"" pattern applied to DataView3.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = DataView3.Item(rn).Item(itm)
        End If
    End Function

    'パネル１チェックボックス設定
    Private Sub SetCheckBox01(ByVal n As Integer)
        ' All five boxes are unchecked first, so at most one ends up checked. For example, n = 3
        ' checks only CheckBox111, and any n outside 1 to 5 leaves all five unchecked.
        CheckBox109.Checked = False
        CheckBox110.Checked = False
        CheckBox111.Checked = False
        CheckBox112.Checked = False
        CheckBox113.Checked = False
        Select Case n
            Case 1
                CheckBox109.Checked = True
            Case 2
                CheckBox110.Checked = True
            Case 3
                CheckBox111.Checked = True
            Case 4
                CheckBox112.Checked = True
            Case 5
                CheckBox113.Checked = True
        End Select

    End Sub
    '■パネル2 用途
    Private Sub SetCheckBox02(ByVal n As Integer)
        ' Flips one usage flag, where n from 1 to 7 picks the flag. The resulting seven-bit mask
        ' is stored back in Label306.Text.
        Dim buf, digit, i As Integer
        Dim work(6) As Integer

        ' An empty label counts as mask 0. Any non-numeric text would make CInt throw.
        If Label306.Text = "" Then
            buf = 0
        Else
            buf = CInt(Label306.Text)
        End If

        ' Unpacks the mask so that work(i) holds bit i. For example, 37 (binary 0100101) gives
        ' work(0), work(2) and work(5) equal to 1 and the rest 0.
        For i = 0 To 6
            digit = buf >> i
            work(i) = digit And &H1
        Next

        ' n selects bit 7 - n, so n = 1 is bit 6 and n = 7 is bit 0. Bit 6 is exclusive: setting
        ' it clears bits 0 to 5, and setting any other bit clears bit 6. Clearing a bit touches
        ' nothing else, and n = 0 or n above 7 changes nothing.
        Select Case n
            Case 1
                ' For example, mask 37 with n = 1 sets bit 6 and clears bits 0 to 5, giving 64.
                ' Calling n = 1 again clears bit 6 and leaves 0.
                If work(6) = 1 Then
                    work(6) = 0
                Else
                    work(6) = 1
                    For i = 0 To 5
                        work(i) = 0
                    Next
                End If
            Case 2
                If work(5) = 1 Then
                    work(5) = 0
                Else
                    ' For example, mask 64 with n = 2 sets bit 5 and clears the exclusive bit 6,
                    ' giving 32.
                    work(5) = 1
                    work(6) = 0
                End If
            Case 3
                If work(4) = 1 Then
                    work(4) = 0
                Else
                    work(4) = 1
                    work(6) = 0
                End If
            Case 4
                If work(3) = 1 Then
                    work(3) = 0
                Else
                    work(3) = 1
                    work(6) = 0
                End If
            Case 5
                If work(2) = 1 Then
                    work(2) = 0
                Else
                    work(2) = 1
                    work(6) = 0
                End If
            Case 6
                If work(1) = 1 Then
                    work(1) = 0
                Else
                    work(1) = 1
                    work(6) = 0
                End If
            Case 7
                If work(0) = 1 Then
                    work(0) = 0
                Else
                    work(0) = 1
                    work(6) = 0
                End If
        End Select
        ' Repacks the seven bits, so any bits above bit 6 in the old label value are dropped. For
        ' example, 200 (bits 3, 6 and 7) repacks to 72.
        buf = work(6) * &H40 + work(5) * &H20 + work(4) * &H10 + work(3) * 8 + work(2) * 4 + work(1) * 2 + work(0)

        ' The label is the only place the mask persists between calls, so it must be written
        ' before the boxes are redrawn from it.
        Label306.Text = CStr(buf)

        ' The boxes are redrawn from the new mask, so they always match Label306.
        SetCheckBox02Sub(buf)

    End Sub

    ''' <summary>
    ''' Shows mask n on the seven boxes. CheckBox360+k stands for the bit that SetCheckBox02(k)
    ''' toggles: CheckBox361 is bit 6 and CheckBox367 is bit 0.
    ''' </summary>
    Private Sub SetCheckBox02Sub(ByVal n As Integer)
        Dim digit, i As Integer
        Dim work(6) As Integer

        ' All boxes are cleared first, so only set bits show. For example, n = 72 (bits 6 and 3)
        ' checks only CheckBox361 and CheckBox364.
        CheckBox361.Checked = False
        CheckBox362.Checked = False
        CheckBox363.Checked = False
        CheckBox364.Checked = False
        CheckBox365.Checked = False
        CheckBox366.Checked = False
        CheckBox367.Checked = False

        ' This uses the same unpacking as SetCheckBox02, so the bits in n above bit 6 are ignored.
        For i = 0 To 6
            digit = n >> i
            work(i) = digit And &H1
        Next

        If work(6) = 1 Then CheckBox361.Checked = True
        If work(5) = 1 Then CheckBox362.Checked = True
        If work(4) = 1 Then CheckBox363.Checked = True
        If work(3) = 1 Then CheckBox364.Checked = True
        If work(2) = 1 Then CheckBox365.Checked = True
        If work(1) = 1 Then CheckBox366.Checked = True
        If work(0) = 1 Then CheckBox367.Checked = True

    End Sub

    ''' <summary>
    ''' Hides the seven list boxes named here and shows Button2316. No panel data or DataView filter
    ''' is changed.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2231.Visible = False
        ListBox2241.Visible = False
        Button2316.Visible = True
        ListBox1301.Visible = False
        ListBox1305.Visible = False

    End Sub

    ''' <summary>
    ''' Each reading the Furigana component reports is appended to TextBox2002, not put in place of
    ''' its text. The text builds up until something else sets it, such as ClearPanel(2) or
    ''' Reference02.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs) Handles Furigana.ResultString
        TextBox2002.Text = TextBox2002.Text & e.ReadString

    End Sub

End Class
