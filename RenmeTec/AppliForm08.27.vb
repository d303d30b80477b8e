Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------
    'パネルの消去 Clear panel
    '-------------------------------------------------------------
    Private Sub ClearPanel(n As Integer)

        ' Clears one section of the form chosen by n: 1 is the applicant, 2 is offices, designers,
        ' equipment staff and supervisors, 3 is site and schedule, and 4 is the public-building
        ' summary. Any other n matches no Case and leaves every control as it is. The Reference
        ' routines write nothing when no record matches, so only a prior call here keeps an
        ' earlier entry's values off the screen.
        Select Case n
            Case 1      '申請者情報
                TextBox101.Text = ""
                TextBox102.Text = ""
                TextBox103.Text = ""
                TextBox104.Text = ""
                TextBox105.Text = ""
                TextBox106.Text = ""
                TextBox107.Text = ""
                TextBox108.Text = ""
                Label100item.Text = ""
                SetCheckBox01(0)

            Case 2      '設計・工事監理業務を行う建築士事務所並びに建築士
                ' Case 2 clears every control that Reference02 fills, across three views.
                ' DataView2 supplies the owner, representative and four designers. DataView2_1
                ' supplies four equipment staff and supervisors 1 and 2. DataView2_2 supplies
                ' supervisors 3 and 4 and the site supervisor. When a field is added to
                ' Reference02, it needs a matching line here.
                TextBox2002.Text = ""      'フリガナ  Kana
                Edit2001.Text = ""        '事務所名  Office's name
                Mask2003.Text = ""          'メールアドレス
                ' Setting Text to "" empties what the combo box shows. Its Items list is not
                ' changed, so the choices stay available for the next entry.
                ComboBox2004.Text = ""            '都道府県  prefecture
                TextBox2005.Text = ""      '市区町村番地  Other address
                TextBox2006.Text = ""      '電話番号      Telephone number
                ComboBox2007.Text = ""            '資格  Quolification
                ComboBox2008.Text = ""            '管理建築士「登録1」  regist.
                TextBox2009.Text = ""      '登録番号     regist. number
                TextBox2010.Text = ""      '管理建築士氏名 name
                ComboBox2011.Text = ""      '一級建築事務所「列2」 bussiness office regist.
                ComboBox2012.Text = ""      '登録「列3」 regist.
                TextBox2013.Text = ""       '登録番号    regist. number
                TextBox2014.Text = ""       '一級建築士事務所名 name 
                Mask2015.Text = ""          'メールアドレス
                ComboBox2016.Text = ""            '都道府県  prefecture
                TextBox2017.Text = ""      '市区町村番地  addres1
                TextBox2018.Text = ""      '電話番号   Telephone number
                ComboBox2019.Text = ""      '資格「列5」  Quolification 
                ComboBox2020.Text = ""      '登録「列6」  regist. 
                TextBox2021.Text = ""       '登録番号     regist. number
                TextBox2022.Text = ""       '氏名 name
                ComboBox2023.Text = ""            '一級建築事務所「列6」 bussiness office regist.
                ComboBox2024.Text = ""            '登録「列8」 regist.
                TextBox2025.Text = ""            '登録番号    regist. number
                TextBox2026.Text = ""            '一級建築士事務所名 name 
                Mask2027.Text = ""          'メールアドレス
                ComboBox2028.Text = ""            '都道府県  prefecture
                TextBox2029.Text = ""      '市区町村番地  addres1
                TextBox2030.Text = ""      '電話番号   Telephone number
                TextBox2031.Text = ""      '所属の団体名及び会員の種類・数 Books
                ComboBox2032.Text = ""      '資格「列9」  Quolification 
                ComboBox2033.Text = ""      '登録「列10」  regist. 
                TextBox2034.Text = ""       '登録番号     regist. number
                TextBox2035.Text = ""       '氏名 name
                ComboBox2036.Text = ""            '一級建築事務所「列11」 bussiness office regist.
                ComboBox2037.Text = ""            '登録「列12」 regist.
                TextBox2038.Text = ""            '登録番号    regist. number
                TextBox2039.Text = ""            '一級建築士事務所名 name 
                Mask2040.Text = ""          'メールアドレス
                ComboBox2041.Text = ""            '都道府県  prefecture
                TextBox2042.Text = ""      '市区町村番地  addres1
                TextBox2043.Text = ""      '電話番号   Telephone number
                TextBox2044.Text = ""      '所属の団体名及び会員の種類・数 Books
                ComboBox2045.Text = ""      '資格「列13」  Quolification 
                ComboBox2046.Text = ""      '登録「列14」  regist. 
                TextBox2047.Text = ""       '登録番号     regist. number
                TextBox2048.Text = ""       '氏名 name
                ComboBox2049.Text = ""            '一級建築事務所「列15」 bussiness office regist.
                ComboBox2050.Text = ""            '登録「列16」 regist.
                TextBox2051.Text = ""            '登録番号    regist. number
                TextBox2052.Text = ""            '一級建築士事務所名 name 
                Mask2053.Text = ""          'メールアドレス
                ComboBox2054.Text = ""            '都道府県  prefecture
                TextBox2055.Text = ""      '市区町村番地  addres1
                TextBox2056.Text = ""      '電話番号   Telephone number
                TextBox2057.Text = ""      '所属の団体名及び会員の種類・数 Books
                ComboBox2058.Text = ""      '資格「列17」  Quolification 
                ComboBox2059.Text = ""      '登録「列18」  regist. 
                TextBox2060.Text = ""       '登録番号     regist. number
                TextBox2061.Text = ""       '氏名 name
                ComboBox2062.Text = ""            '一級建築事務所「列19」 bussiness office regist.
                ComboBox2063.Text = ""            '登録「列20」 regist.
                TextBox2064.Text = ""            '登録番号    regist. number
                TextBox2065.Text = ""            '一級建築士事務所名 name 
                Mask2066.Text = ""          'メールアドレス
                ComboBox2067.Text = ""            '都道府県  prefecture
                TextBox2068.Text = ""      '市区町村番地  addres1
                TextBox2069.Text = ""      '電話番号   Telephone number
                TextBox2070.Text = ""      '所属の団体名及び会員の種類・数 Books
                ' The mapping to fields is set in Reference02. From here, ComboBox2071 to
                ' TextBox2096 hold supervisors 1 and 2, and ComboBox2097 to TextBox2122 hold
                ' supervisors 3 and 4.
                ComboBox2071.Text = ""      '資格「列1」  Quolification 
                ComboBox2072.Text = ""      '登録「列2」  regist. 
                TextBox2073.Text = ""       '登録番号     regist. number
                TextBox2074.Text = ""       '氏名 name
                ComboBox2075.Text = ""            '一級建築事務所「列3」 bussiness office regist.
                ComboBox2076.Text = ""            '登録「列4」 regist.
                TextBox2077.Text = ""            '登録番号    regist. number
                TextBox2078.Text = ""            '一級建築士事務所名 name 
                Mask2079.Text = ""          'メールアドレス
                ComboBox2080.Text = ""            '都道府県  prefecture
                TextBox2081.Text = ""      '市区町村番地  addres1
                TextBox2082.Text = ""      '電話番号   Telephone number
                TextBox2083.Text = ""      '所属の団体名及び会員の種類・数 Books
                ComboBox2084.Text = ""      '資格「列5」  Quolification 
                ComboBox2085.Text = ""      '登録「列6」  regist. 
                TextBox2086.Text = ""       '登録番号     regist. number
                TextBox2087.Text = ""       '氏名 name
                ComboBox2088.Text = ""            '一級建築事務所「列6」 bussiness office regist.
                ComboBox2089.Text = ""            '登録「列8」 regist.
                TextBox2090.Text = ""            '登録番号    regist. number
                TextBox2091.Text = ""            '一級建築士事務所名 name 
                Mask2092.Text = ""          'メールアドレス
                ComboBox2093.Text = ""            '都道府県  prefecture
                TextBox2094.Text = ""      '市区町村番地  addres1
                TextBox2095.Text = ""      '電話番号   Telephone number
                TextBox2096.Text = ""      '所属の団体名及び会員の種類・数 Books
                ComboBox2097.Text = ""      '資格「列4」  Quolification 
                ComboBox2098.Text = ""      '登録「列5」  regist. 
                TextBox2099.Text = ""       '登録番号     regist. number
                TextBox2100.Text = ""       '氏名 name
                ComboBox2101.Text = ""            '一級建築事務所「列7」 bussiness office regist.
                ComboBox2102.Text = ""            '登録「列8」 regist.
                TextBox2103.Text = ""            '登録番号    regist. number
                TextBox2104.Text = ""            '一級建築士事務所名 name 
                Mask2105.Text = ""          'メールアドレス
                ComboBox2106.Text = ""            '都道府県  prefecture
                TextBox2107.Text = ""      '市区町村番地  addres1
                TextBox2108.Text = ""      '電話番号   Telephone number
                TextBox2109.Text = ""      '所属の団体名及び会員の種類・数 Books
                ComboBox2110.Text = ""      '資格「列9」  Quolification 
                ComboBox2111.Text = ""      '登録「列10」  regist. 
                TextBox2112.Text = ""       '登録番号     regist. number
                TextBox2113.Text = ""       '氏名 name
                ComboBox2114.Text = ""            '一級建築事務所「列11」 bussiness office regist.
                ComboBox2115.Text = ""            '登録「列12」 regist.
                TextBox2116.Text = ""            '登録番号    regist. number
                TextBox2117.Text = ""            '一級建築士事務所名 name 
                Mask2118.Text = ""          'メールアドレス
                ComboBox2119.Text = ""            '都道府県  prefecture
                TextBox2120.Text = ""      '市区町村番地  addres1
                TextBox2121.Text = ""      '電話番号   Telephone number
                TextBox2122.Text = ""      '所属の団体名及び会員の種類・数 Books
                'equipment
                TextBox2123.Text = ""
                ' These are four blocks of eight controls, one block for each of Equip1 to Equip4
                ' as read in Reference02.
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
                'superviser
                TextBox2155.Text = ""       '工事監理を行った現場監理者の氏名 name 
                ' TextBox2155 to TextBox2163 are filled from the Const columns and Note of
                ' DataView2_2.
                ComboBox2156.Text = ""      '資格「列」  Quolification 
                TextBox2157.Text = ""       '建築士登録の登録番号 regist number
                TextBox2158.Text = ""       '事務所名 office's name
                Mask2159.Text = ""           'メールアドレス
                ComboBox2160.Text = ""            '都道府県  prefecture
                TextBox2161.Text = ""       '市区町村番地  Other address
                TextBox2162.Text = ""       '電話番号   Telephone number
                TextBox2163.Text = ""       '備考
            Case 3  '設計又は工事監理に関する事項、工事の概要
                ' Case 3 clears more than Reference03 fills. Only 301 to 304 and 313 to 318 are
                ' read back from DataView3, so the rest stay empty until the user types.
                ComboBox301.Text = ""     '所在地"　地名地番 de
                TextBox302.Text = ""       '所在地"　家屋番号 house number
                ComboBox303.Text = ""     '敷地面積　面積 measurement of site de
                TextBox304.Text = ""       '敷地面積　坪 measuremrnt of site planned
                ComboBox305.Text = ""     '地域・地区等 area and district
                Label306.Text = ""
                SetCheckBox02(0)        'その他
                TextBox307.Text = ""        '建築物の数 value of buildings
                TextBox308.Text = ""        '申請に係る建築物 new necessités for building
                TextBox309.Text = ""        '　　　　　　　　（新築・増築）　　　・面積の合計 plannned area
                TextBox310.Text = ""        '　　　　　　　　　　　　　　　　　・工事費の合計 estimated
                TextBox311.Text = ""        '　　　　　　　　（改築・大規模の修繕・模様替）・工事費の合計 re-estimated
                ComboBox312.Text = ""       '建築物の主要な用途 principal purpose of habitudela
                TextBox313.Text = ""       '工事着手予定日　年
                TextBox314.Text = ""       '工事着手予定日　月
                TextBox315.Text = ""       '工事着手予定日　日
                TextBox316.Text = ""       '工事完了予定日　年
                TextBox317.Text = ""       '工事完了予定日　月
                TextBox318.Text = ""       '工事完了予定日　日
                TextBox322.Text = ""
                Number319.Text = ""        '区分
                ComboBox320.Text = ""      '工事の種別　動力機種 sort of energy
                ComboBox321.Text = ""      '工事の種別　台数 number of equp.
                TextBox322.Text = ""       '工事の種別　容量 amount
                TextBox323.Text = ""       '設置する昇降機等　台数 number of elevator establissed
                ComboBox324.Text = ""      '設置する昇降機等　積載量 bearing capacety 
                ComboBox325.Text = ""      '設置する昇降機等　定格速度 speed of green regretment 
                TextBox326.Text = ""       '設置する昇降機等　用途 sort
                TextBox327.Text = ""       '工事種類区分 sort area of equip.
                'equiment part
                TextBox328.Text = ""  '種類
                TextBox329.Text = ""  '容量（能力）
                TextBox330.Text = ""  '台　数
                TextBox331.Text = ""  '新築・増築・改築
                TextBox332.Text = ""  '移設
                TextBox333.Text = ""  '撤去
                TextBox334.Text = ""  '廃止
                TextBox335.Text = ""  '色　　彩
                TextBox336.Text = ""  '摘　　要

            Case 4  '公共建築物の工事概要
                ' Case 4 covers TextBox401 to TextBox455: the three blocks of eighteen that
                ' Reference34 fills from DataView34 (401 to 418), DataView34_1 (419 to 436) and
                ' DataView34_2 (437 to 454), plus the Note in TextBox455.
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
                TextBox455.Text = ""
        End Select
    End Sub
    '-------------------------------------------------------------
    '　全項目をデータセットへ読み込む（申請者情報Form#1からの読み込み）
    'Read data to Dataset
    '-------------------------------------------------------------
    Private Sub Reference01()

        'パネル表示 申請者情報Form#1からの読み込み
        'Read data
        Dim myFilter As String = "HousingID = " + SelectIndex.ToString
        ' Fills the applicant panel for the entry in SelectIndex. For example, SelectIndex 7 gives
        ' the filter "HousingID = 7". Only row 0 is read, so any further rows with the same
        ' HousingID are ignored. The filter stays on DataView1 after this routine returns.
        DataView1.RowFilter = myFilter
        Dim mycount As Integer = DataView1.Count()

        ' With no matching row nothing is written, so TextBox105 to TextBox107 keep whatever they
        ' already showed.
        If mycount > 0 Then

            ' ReadDataView1 turns DBNull into "", so empty columns show as blank boxes instead of
            ' raising an error.
            TextBox101.Text = ReadDataView1(0, "Director")          '管理者  director
            TextBox105.Text = ReadDataView1(0, "Applicant")         '申請者
            TextBox106.Text = ReadDataView1(0, "Applicant2")          '申請者　代理者
        End If

        Dim myFilter2 As String = "HousingID = " + SelectIndex.ToString
        ' This is the same filter Reference02 puts on DataView2_1, and both routines read only row
        ' 0. The filter stays on the view after this routine returns, so any later reader of
        ' DataView2_1 sees only this entry's rows.
        DataView2_1.RowFilter = myFilter2
        mycount = DataView2_1.Count()
        If mycount > 0 Then
            ' The DBNull check has to come before the assignment. Assigning DBNull.Value straight
            ' to Text fails the String conversion at run time. Super1Name is the same column that
            ' Reference02 shows in TextBox2074.
            If IsDBNull(DataView2_1.Item(0)("Super1Name")) Then        '現場監理者名   name
                TextBox107.Text = ""          '現場監理者名   name
                TextBox108.Text = ""          '現場監理者登録番号

            Else
                ' The value reaches Text through an implicit Object-to-String conversion, which
                ' compiles only with Option Strict Off.
                TextBox107.Text = DataView2_1.Item(0)("Super1Name")
            End If


        End If


    End Sub

    '------------------------------------------------------------------
    '   DataView1から該当項目（DBのフィールド名）の値を読み込む
    '–-----------------------------------------------------------------
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String

        ' Returns column itm of row rn in DataView1 as text, with DBNull mapped to "". rn must be
        ' below DataView1.Count under the current filter, and itm must be a column of the
        ' underlying table. Otherwise the row or column lookup throws. Callers pass 0 only after
        ' checking Count > 0.
        Dim tempText As String
        If IsDBNull(DataView1.Item(rn)(itm)) Then      'タイトルが空きのとき
            tempText = ""
        Else
            ' Non-null values go through Visual Basic's implicit conversion to String, so numeric
            ' or date columns come out formatted by the current culture.
            tempText = DataView1.Item(rn)(itm)
        End If
        Return tempText

    End Function

    '-------------------------------------------------------------
    '　全項目をデータセットへ読み込む（設計・工事監理業務を行う建築士事務所）
    'Read data to Dataset
    '-------------------------------------------------------------
    Private Sub Reference02()

        'パネル表示 申請者情報Form#1からの読み込み
        Dim myFilter As String = "HousingID = " + SelectIndex.ToString
        ' Filters three views by the same HousingID and reads row 0 of each. Each block is guarded
        ' by its own Count, so a row missing from one view leaves only that view's controls
        ' unchanged.
        DataView2.RowFilter = myFilter
        Dim mycount As Integer = DataView2.Count()

        '基礎データの用意　Prepare basic datas
        If mycount > 0 Then

            ' The control numbers do not follow field order: TextBox2006 gets OwnerTel and
            ' TextBox2005 gets OwnerAddress2. When moving a field, go by these assignments, not by
            ' the numbers.
            Edit2001.Text = ReadDataView2(0, "OwnerName")          '事務所楷 name

            TextBox2002.Text = ReadDataView2(0, "OwnerKana")        '事務所楷 name

            Mask2003.Text = ReadDataView2(0, "OwnerMail")           'メールアドレス  mail address
            ComboBox2004.Text = ReadDataView2(0, "OwnerAddress1")     '作成者住所1  address1
            TextBox2006.Text = ReadDataView2(0, "OwnerTel")          '作成者電話番号 telephone no.
            TextBox2005.Text = ReadDataView2(0, "OwnerAddress2")    '作成者住所2  address2

            ComboBox2007.Text = ReadDataView2(0, "RepreQuolification")        '設計者資格  quolification
            ComboBox2008.Text = ReadDataView2(0, "RepreRegist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2009.Text = ReadDataView2(0, "RepreNum1")          '建築士事務所登録  register no.
            TextBox2010.Text = ReadDataView2(0, "RepreName")      '事務所名  name of office

            ComboBox2011.Text = ReadDataView2(0, "RepreOffice")          '事務所　資格  quolification
            ComboBox2012.Text = ReadDataView2(0, "RepreRegist2")          '事務所　登録 register format of jimusho
            TextBox2013.Text = ReadDataView2(0, "RepreNum2")          '事務所　登録番号  register no.
            TextBox2014.Text = ReadDataView2(0, "RepreOfficeName")     '設計事務所登録 office
            Mask2015.Text = ReadDataView2(0, "RepreMail")           'メールアドレス  mail address
            ComboBox2016.Text = ReadDataView2(0, "RepreAddress1")     '作成者住所1  address1
            TextBox2017.Text = ReadDataView2(0, "RepreAddress2")    '作成者住所2  address2
            TextBox2018.Text = ReadDataView2(0, "RepreTel")          '作成者電話番号 telephone no.

            ' Each designer maps 13 columns onto 13 consecutive controls: Designer1 onto 2019 to
            ' 2031, Designer2 onto 2032 to 2044, Designer3 onto 2045 to 2057, and Designer4 onto
            ' 2058 to 2070.
            ComboBox2019.Text = ReadDataView2(0, "Designer1Quolification")        '設計者資格  quolification
            ComboBox2020.Text = ReadDataView2(0, "Designer1Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2021.Text = ReadDataView2(0, "Designer1Num1")          '建築士事務所登録  register no.
            TextBox2022.Text = ReadDataView2(0, "Designer1Name")      '事務所名  name of office

            ComboBox2023.Text = ReadDataView2(0, "Designer1Office")          '事務所　資格  quolification
            ComboBox2024.Text = ReadDataView2(0, "Designer1Regist2")          '事務所　登録 register format of jimusho
            TextBox2025.Text = ReadDataView2(0, "Designer1Num2")          '事務所　登録番号  register no.
            TextBox2026.Text = ReadDataView2(0, "Designer1OfficeName")     '設計事務所登録 office
            Mask2027.Text = ReadDataView2(0, "Designer1Mail")           'メールアドレス  mail address
            ComboBox2028.Text = ReadDataView2(0, "Designer1Address1")     '作成者住所1  address1
            TextBox2029.Text = ReadDataView2(0, "Designer1Address2")    '作成者住所2  address2
            TextBox2030.Text = ReadDataView2(0, "Designer1Tel")          '作成者電話番号 telephone no.
            TextBox2031.Text = ReadDataView2(0, "Designer1Books")   'books of organization


            ComboBox2032.Text = ReadDataView2(0, "Designer2Quolification")        '設計者資格  quolification
            ComboBox2033.Text = ReadDataView2(0, "Designer2Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2034.Text = ReadDataView2(0, "Designer2Num1")          '建築士事務所登録  register no.
            TextBox2035.Text = ReadDataView2(0, "Designer2Name")      '事務所名  name of office

            ComboBox2036.Text = ReadDataView2(0, "Designer2Office")          '事務所　資格  quolification
            ComboBox2037.Text = ReadDataView2(0, "Designer2Regist2")          '事務所　登録 register format of jimusho
            TextBox2038.Text = ReadDataView2(0, "Designer2Num2")          '事務所　登録番号  register no.
            TextBox2039.Text = ReadDataView2(0, "Designer2OfficeName")     '設計事務所登録 office
            Mask2040.Text = ReadDataView2(0, "Designer2Mail")           'メールアドレス  mail address
            ComboBox2041.Text = ReadDataView2(0, "Designer2Address1")     '作成者住所1  address1
            TextBox2042.Text = ReadDataView2(0, "Designer2Address2")    '作成者住所2  address2
            TextBox2043.Text = ReadDataView2(0, "Designer2Tel")          '作成者電話番号 telephone no.
            TextBox2044.Text = ReadDataView2(0, "Designer2Books")   'books of organization

            ComboBox2045.Text = ReadDataView2(0, "Designer3Quolification")        '設計者資格  quolification
            ComboBox2046.Text = ReadDataView2(0, "Designer3Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2047.Text = ReadDataView2(0, "Designer3Num1")          '建築士事務所登録  register no.
            TextBox2048.Text = ReadDataView2(0, "Designer3Name")      '事務所名  name of office

            ComboBox2049.Text = ReadDataView2(0, "Designer3Office")          '事務所　資格  quolification
            ComboBox2050.Text = ReadDataView2(0, "Designer3Regist2")          '事務所　登録 register format of jimusho
            TextBox2051.Text = ReadDataView2(0, "Designer3Num2")          '事務所　登録番号  register no.
            TextBox2052.Text = ReadDataView2(0, "Designer3OfficeName")     '設計事務所登録 office
            Mask2053.Text = ReadDataView2(0, "Designer3Mail")           'メールアドレス  mail address
            ComboBox2054.Text = ReadDataView2(0, "Designer3Address1")     '作成者住所1  address1
            TextBox2055.Text = ReadDataView2(0, "Designer3Address2")    '作成者住所2  address2
            TextBox2056.Text = ReadDataView2(0, "Designer3Tel")          '作成者電話番号 telephone no.
            TextBox2057.Text = ReadDataView2(0, "Designer3Books")   'books of organization

            ComboBox2058.Text = ReadDataView2(0, "Designer4Quolification")        '設計者資格  quolification
            ComboBox2059.Text = ReadDataView2(0, "Designer4Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2060.Text = ReadDataView2(0, "Designer4Num1")          '建築士事務所登録  register no.
            TextBox2061.Text = ReadDataView2(0, "Designer4Name")      '事務所名  name of office

            ComboBox2062.Text = ReadDataView2(0, "Designer4Office")          '事務所　資格  quolification
            ComboBox2063.Text = ReadDataView2(0, "Designer4Regist2")          '事務所　登録 register format of jimusho
            TextBox2064.Text = ReadDataView2(0, "Designer4Num2")          '事務所　登録番号  register no.
            TextBox2065.Text = ReadDataView2(0, "Designer4OfficeName")     '設計事務所登録 office
            Mask2066.Text = ReadDataView2(0, "Designer4Mail")           'メールアドレス  mail address
            ComboBox2067.Text = ReadDataView2(0, "Designer4Address1")     '作成者住所1  address1
            TextBox2068.Text = ReadDataView2(0, "Designer4Address2")    '作成者住所2  address2
            TextBox2069.Text = ReadDataView2(0, "Designer4Tel")          '作成者電話番号 telephone no.
            TextBox2070.Text = ReadDataView2(0, "Designer4Books")   'books of organization


        End If

        ' DataView2_1 holds the four equipment staff and supervisors 1 and 2, filtered by the same
        ' HousingID as above.
        Dim myFilter2 As String = "HousingID = " + SelectIndex.ToString
        DataView2_1.RowFilter = myFilter2
        mycount = DataView2_1.Count()
        '設備担当者・現場監理者　Equip and Super1/2 part
        If mycount > 0 Then

            ' Each equipment person fills eight controls in the order name, office name, mail,
            ' address1, address2, tel, num, books. Equip1 goes to 2123 to 2130, Equip2 to 2131 to
            ' 2138, Equip3 to 2139 to 2146, and Equip4 to 2147 to 2154.
            TextBox2123.Text = ReadDataView2_1(0, "Equip1Name")        '事務所楷 name
            TextBox2124.Text = ReadDataView2_1(0, "Equip1OfficeName")        '事務所楷 name
            Mask2125.Text = ReadDataView2_1(0, "Equip1Mail")           'メールアドレス  mail address
            ComboBox2126.Text = ReadDataView2_1(0, "Equip1Address1")     '作成者住所1  address1
            TextBox2127.Text = ReadDataView2_1(0, "Equip1Address2")    '作成者住所2  address2
            TextBox2128.Text = ReadDataView2_1(0, "Equip1Tel")          '作成者電話番号 telephone no.
            TextBox2129.Text = ReadDataView2_1(0, "Equip1Num")  'register no.
            TextBox2130.Text = ReadDataView2_1(0, "Equip1Books")  'books of organization

            TextBox2131.Text = ReadDataView2_1(0, "Equip2Name")        '事務所楷 name
            TextBox2132.Text = ReadDataView2_1(0, "Equip2OfficeName")        '事務所楷 name
            Mask2133.Text = ReadDataView2_1(0, "Equip2Mail")           'メールアドレス  mail address
            ComboBox2134.Text = ReadDataView2_1(0, "Equip2Address1")     '作成者住所1  address1
            TextBox2135.Text = ReadDataView2_1(0, "Equip2Address2")    '作成者住所2  address2
            TextBox2136.Text = ReadDataView2_1(0, "Equip2Tel")          '作成者電話番号 telephone no.
            TextBox2137.Text = ReadDataView2_1(0, "Equip2Num")  'register no.
            TextBox2138.Text = ReadDataView2_1(0, "Equip2Books")  'books of organization


            TextBox2139.Text = ReadDataView2_1(0, "Equip3Name")        '事務所楷 name
            TextBox2140.Text = ReadDataView2_1(0, "Equip3OfficeName")        '事務所楷 name
            Mask2141.Text = ReadDataView2_1(0, "Equip3Mail")           'メールアドレス  mail address
            ComboBox2142.Text = ReadDataView2_1(0, "Equip3Address1")     '作成者住所1  address1
            TextBox2143.Text = ReadDataView2_1(0, "Equip3Address2")    '作成者住所2  address2
            TextBox2144.Text = ReadDataView2_1(0, "Equip3Tel")          '作成者電話番号 telephone no.
            TextBox2145.Text = ReadDataView2_1(0, "Equip3Num")  'register no.
            TextBox2146.Text = ReadDataView2_1(0, "Equip3Books")  'books of organization

            TextBox2147.Text = ReadDataView2_1(0, "Equip4Name")        '事務所楷 name
            TextBox2148.Text = ReadDataView2_1(0, "Equip4OfficeName")        '事務所楷 name
            Mask2149.Text = ReadDataView2_1(0, "Equip4Mail")           'メールアドレス  mail address
            ComboBox2150.Text = ReadDataView2_1(0, "Equip4Address1")     '作成者住所1  address1
            TextBox2151.Text = ReadDataView2_1(0, "Equip4Address2")    '作成者住所2  address2
            TextBox2152.Text = ReadDataView2_1(0, "Equip4Tel")          '作成者電話番号 telephone no.
            TextBox2153.Text = ReadDataView2_1(0, "Equip4Num")  'register no.
            TextBox2154.Text = ReadDataView2_1(0, "Equip4Books")  'books of organization

            ' Supervisors 1 and 2 reuse the 13-column designer layout, into 2071 to 2083 and 2084
            ' to 2096.
            ComboBox2071.Text = ReadDataView2_1(0, "Super1Quolification")        '設計者資格  quolification
            ComboBox2072.Text = ReadDataView2_1(0, "Super1Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2073.Text = ReadDataView2_1(0, "Super1Num1")          '建築士事務所登録  register no.
            TextBox2074.Text = ReadDataView2_1(0, "Super1Name")      '事務所名  name of office

            ComboBox2075.Text = ReadDataView2_1(0, "Super1Office")          '事務所　資格  quolification
            ComboBox2076.Text = ReadDataView2_1(0, "Super1Regist2")          '事務所　登録 register format of jimusho
            TextBox2077.Text = ReadDataView2_1(0, "Super1Num2")          '事務所　登録番号  register no.
            TextBox2078.Text = ReadDataView2_1(0, "Super1OfficeName")     '設計事務所登録 office
            Mask2079.Text = ReadDataView2_1(0, "Super1Mail")           'メールアドレス  mail address
            ComboBox2080.Text = ReadDataView2_1(0, "Super1Address1")     '作成者住所1  address1
            TextBox2081.Text = ReadDataView2_1(0, "Super1Address2")    '作成者住所2  address2
            TextBox2082.Text = ReadDataView2_1(0, "Super1Tel")          '作成者電話番号 telephone no.
            TextBox2083.Text = ReadDataView2_1(0, "Super1Books")   'books of organization

            ComboBox2084.Text = ReadDataView2_1(0, "Super2Quolification")        '設計者資格  quolification
            ComboBox2085.Text = ReadDataView2_1(0, "Super2Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2086.Text = ReadDataView2_1(0, "Super2Num1")          '建築士事務所登録  register no.
            TextBox2087.Text = ReadDataView2_1(0, "Super2Name")      '事務所名  name of office

            ComboBox2088.Text = ReadDataView2_1(0, "Super2Office")          '事務所　資格  quolification
            ComboBox2089.Text = ReadDataView2_1(0, "Super2Regist2")          '事務所　登録 register format of jimusho
            TextBox2090.Text = ReadDataView2_1(0, "Super2Num2")          '事務所　登録番号  register no.
            TextBox2091.Text = ReadDataView2_1(0, "Super2OfficeName")     '設計事務所登録 office
            Mask2092.Text = ReadDataView2_1(0, "Super2Mail")           'メールアドレス  mail address
            ComboBox2093.Text = ReadDataView2_1(0, "Super2Address1")     '作成者住所1  address1
            TextBox2094.Text = ReadDataView2_1(0, "Super2Address2")    '作成者住所2  address2
            TextBox2095.Text = ReadDataView2_1(0, "Super2Tel")          '作成者電話番号 telephone no.
            TextBox2096.Text = ReadDataView2_1(0, "Super2Books")   'books of organization

        End If

        ' Supervisors 3 and 4 and the site supervisor come from a separate view, DataView2_2. It
        ' has its own Count guard, so it can be filled even when DataView2_1 has no row.
        Dim myFilter3 As String = "HousingID = " + SelectIndex.ToString
        DataView2_2.RowFilter = myFilter3
        mycount = DataView2_2.Count()
        If mycount > 0 Then
            ComboBox2097.Text = ReadDataView2_2(0, "Super3Quolification")        '設計者資格  quolification
            ComboBox2098.Text = ReadDataView2_2(0, "Super3Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2099.Text = ReadDataView2_2(0, "Super3Num1")          '建築士事務所登録  register no.
            TextBox2100.Text = ReadDataView2_2(0, "Super3Name")      '事務所名  name of office

            ComboBox2101.Text = ReadDataView2_2(0, "Super3Office")          '事務所　資格  quolification
            ComboBox2102.Text = ReadDataView2_2(0, "Super3Regist2")          '事務所　登録 register format of jimusho
            TextBox2103.Text = ReadDataView2_2(0, "Super3Num2")          '事務所　登録番号  register no.
            TextBox2104.Text = ReadDataView2_2(0, "Super3OfficeName")     '設計事務所登録 office
            Mask2105.Text = ReadDataView2_2(0, "Super3Mail")           'メールアドレス  mail address
            ComboBox2106.Text = ReadDataView2_2(0, "Super3Address1")     '作成者住所1  address1
            TextBox2107.Text = ReadDataView2_2(0, "Super3Address2")    '作成者住所2  address2
            TextBox2108.Text = ReadDataView2_2(0, "Super3Tel")          '作成者電話番号 telephone no.
            TextBox2109.Text = ReadDataView2_2(0, "Super3Books")   'books of organization

            ComboBox2110.Text = ReadDataView2_2(0, "Super4Quolification")        '設計者資格  quolification
            ComboBox2111.Text = ReadDataView2_2(0, "Super4Regist1")          '建築士事務所登録  register format of kenchikusi
            TextBox2112.Text = ReadDataView2_2(0, "Super4Num1")          '建築士事務所登録  register no.
            TextBox2113.Text = ReadDataView2_2(0, "Super4Name")      '事務所名  name of office

            ComboBox2114.Text = ReadDataView2_2(0, "Super4Office")          '事務所　資格  quolification
            ComboBox2115.Text = ReadDataView2_2(0, "Super4Regist2")          '事務所　登録 register format of jimusho
            TextBox2116.Text = ReadDataView2_2(0, "Super4Num2")          '事務所　登録番号  register no.
            TextBox2117.Text = ReadDataView2_2(0, "Super4OfficeName")     '設計事務所登録 office
            Mask2118.Text = ReadDataView2_2(0, "Super4Mail")           'メールアドレス  mail address
            ComboBox2119.Text = ReadDataView2_2(0, "Super4Address1")     '作成者住所1  address1
            TextBox2120.Text = ReadDataView2_2(0, "Super4Address2")    '作成者住所2  address2
            TextBox2121.Text = ReadDataView2_2(0, "Super4Tel")          '作成者電話番号 telephone no.
            TextBox2122.Text = ReadDataView2_2(0, "Super4Books")   'books of organization

            ' The Const columns fill the single site-supervisor block 2155 to 2162, and the Note
            ' column goes to TextBox2163.
            TextBox2155.Text = ReadDataView2_2(0, "ConstName")      '現場監理者名
            ComboBox2156.Text = ReadDataView2_2(0, "ConstRegist")         '資格「列」  Quolification
            TextBox2157.Text = ReadDataView2_2(0, "ConstNum")    '建築士登録の登録番号 regist number
            TextBox2158.Text = ReadDataView2_2(0, "ConstOfficeName")         '事務所名 office's name
            Mask2159.Text = ReadDataView2_2(0, "ConstMail")           'メールアドレス
            ComboBox2160.Text = ReadDataView2_2(0, "ConstAddress1")     '都道府県 prefecture
            TextBox2161.Text = ReadDataView2_2(0, "ConstAddress2")          '市区町村番地Other address
            TextBox2162.Text = ReadDataView2_2(0, "ConstTel")         '電話番号 Telephone number
            TextBox2163.Text = ReadDataView2_2(0, "Note")          '備考

        End If


    End Sub
    '------------------------------------------------------------------
    '   DataView2から該当項目（DBのフィールド名）の値を読み込む
    '–-----------------------------------------------------------------
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String

        ' Same rule as ReadDataView1, applied to DataView2: DBNull becomes "", and rn and itm must
        ' exist under the current filter.
        Dim tempText As String
        If IsDBNull(DataView2.Item(rn)(itm)) Then      'タイトルが空きのとき
            tempText = ""
        Else
            tempText = DataView2.Item(rn)(itm)
        End If
        Return tempText

    End Function

    '------------------------------------------------------------------
    '   DataView2_1から該当項目（DBのフィールド名）の値を読み込む
    '–-----------------------------------------------------------------
    Private Function ReadDataView2_1(ByVal rn As Integer, ByVal itm As String) As String

        ' Same rule as ReadDataView1, applied to DataView2_1.
        Dim tempText As String
        If IsDBNull(DataView2_1.Item(rn)(itm)) Then      'タイトルが空きのとき
            tempText = ""
        Else
            tempText = DataView2_1.Item(rn)(itm)
        End If
        Return tempText

    End Function
    '------------------------------------------------------------------
    '   DataView2_2から該当項目（DBのフィールド名）の値を読み込む
    '–-----------------------------------------------------------------
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String

        ' Same rule as ReadDataView1, applied to DataView2_2.
        Dim tempText As String
        If IsDBNull(DataView2_2.Item(rn)(itm)) Then      'タイトルが空きのとき
            tempText = ""
        Else
            tempText = DataView2_2.Item(rn)(itm)
        End If
        Return tempText

    End Function

    '-------------------------------------------------------------
    '　全項目をデータセットへ読み込む（設計又は工事監理に関する事項、工事の概要 03)
    'Read data to Dataset
    '-------------------------------------------------------------
    Private Sub Reference03()

        'パネル表示 Display
        Dim myFilter As String = "HousingID = " + SelectIndex.ToString
        ' Reads only the location, the site area and the two dates from row 0 of DataView3. The
        ' other site and schedule controls are not touched here, so they keep their current text.
        DataView3.RowFilter = myFilter
        Dim mycount As Integer = DataView3.Count()

        '基礎データの用意　Prepare basic datas
        If mycount > 0 Then

            ComboBox301.Text = ReadDataView3(0, "Address0101")     '所在地"　地名地番 de
            TextBox302.Text = ReadDataView3(0, "Address0102")       '所在地"　家屋番号 house number
            ComboBox303.Text = ReadDataView3(0, "Address0201") '敷地面積　面積 measurement of site de
            TextBox304.Text = ReadDataView3(0, "Address0202")       '敷地面積　坪 measuremrnt of site planned
            ' Year, month and day are separate columns shown as separate text boxes. They are not
            ' combined into a Date here.
            TextBox313.Text = ReadDataView3(0, "StartDateYear")       '工事着手予定日　年
            TextBox314.Text = ReadDataView3(0, "StartDateMonth")       '工事着手予定日　月
            TextBox315.Text = ReadDataView3(0, "StartDateDay")       '工事着手予定日　日
            TextBox316.Text = ReadDataView3(0, "CompletDateYear")       '工事完了予定日　年
            TextBox317.Text = ReadDataView3(0, "CompletDateMonth")       '工事完了予定日　月
            TextBox318.Text = ReadDataView3(0, "CompletDateDay")       '工事完了予定日　日
        End If

    End Sub
    '------------------------------------------------------------------
    '   DataView3から該当項目（DBのフィールド名）の値を読み込む
    '–-----------------------------------------------------------------
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String

        ' Same rule as ReadDataView1, applied to DataView3.
        Dim tempText As String
        If IsDBNull(DataView3.Item(rn)(itm)) Then      'タイトルが空きのとき
            tempText = ""
        Else
            tempText = DataView3.Item(rn)(itm)
        End If
        Return tempText

    End Function
    '-------------------------------------------------------------
    '　全項目をデータセットへ読み込む（セラリー、公共建築物の工事概要 04)
    'Read data to Dataset
    '-------------------------------------------------------------
    Private Sub Reference34()

        'REad data to DataView34
        Dim myFilter As String = "HousingID = " + SelectIndex.ToString + " And Item = " + BuildingItem.ToString
        ' Unlike the other panels, this filter also requires Item to equal BuildingItem, so rows
        ' are picked per entry and per building item. For example, SelectIndex 7 and BuildingItem
        ' 2 give "HousingID = 7 And Item = 2". The same string is applied to DataView34,
        ' DataView34_1 and DataView34_2.
        DataView34.RowFilter = myFilter
        Dim mycount As Integer = DataView34.Count()

        '基礎データの用意　Prepare basic datas
        If mycount > 0 Then
            ' The idx and item labels are written only when a row is found, and ClearPanel(4)
            ' leaves them as they are.
            Label400idx.Text = SelectIndex.ToString
            Label400item.Text = BuildingItem.ToString
            ' Situation0101 to 0106, 0201 to 0206 and 0301 to 0306 map in that order onto
            ' TextBox401 to TextBox418. For example, Situation0203 goes to TextBox409.
            TextBox401.Text = ReadDataView34(0, "Situation0101")
            TextBox402.Text = ReadDataView34(0, "Situation0102")
            TextBox403.Text = ReadDataView34(0, "Situation0103")
            TextBox404.Text = ReadDataView34(0, "Situation0104")
            TextBox405.Text = ReadDataView34(0, "Situation0105")
            TextBox406.Text = ReadDataView34(0, "Situation0106")
            TextBox407.Text = ReadDataView34(0, "Situation0201")
            TextBox408.Text = ReadDataView34(0, "Situation0202")
            TextBox409.Text = ReadDataView34(0, "Situation0203")
            TextBox410.Text = ReadDataView34(0, "Situation0204")
            TextBox411.Text = ReadDataView34(0, "Situation0205")
            TextBox412.Text = ReadDataView34(0, "Situation0206")

            TextBox413.Text = ReadDataView34(0, "Situation0301")
            TextBox414.Text = ReadDataView34(0, "Situation0302")
            TextBox415.Text = ReadDataView34(0, "Situation0303")
            TextBox416.Text = ReadDataView34(0, "Situation0304")
            TextBox417.Text = ReadDataView34(0, "Situation0305")
            TextBox418.Text = ReadDataView34(0, "Situation0306")
        End If
        ' myFilter is reused here, so this view and DataView34_2 must both have HousingID and Item
        ' columns. Otherwise setting RowFilter throws when the expression names a column the table
        ' lacks.
        DataView34_1.RowFilter = myFilter
        mycount = DataView34_1.Count()

        If mycount > 0 Then
            Label400_1idx.Text = SelectIndex.ToString
            Label400_1item.Text = BuildingItem.ToString
            ' Same pattern for DataView34_1: Situation0401 to 0606 map onto TextBox419 to
            ' TextBox436. For example, Situation0502 goes to TextBox426.
            TextBox419.Text = ReadDataView34_1(0, "Situation0401")
            TextBox420.Text = ReadDataView34_1(0, "Situation0402")
            TextBox421.Text = ReadDataView34_1(0, "Situation0403")
            TextBox422.Text = ReadDataView34_1(0, "Situation0404")
            TextBox423.Text = ReadDataView34_1(0, "Situation0405")
            TextBox424.Text = ReadDataView34_1(0, "Situation0406")
            TextBox425.Text = ReadDataView34_1(0, "Situation0501")
            TextBox426.Text = ReadDataView34_1(0, "Situation0502")
            TextBox427.Text = ReadDataView34_1(0, "Situation0503")
            TextBox428.Text = ReadDataView34_1(0, "Situation0504")
            TextBox429.Text = ReadDataView34_1(0, "Situation0505")
            TextBox430.Text = ReadDataView34_1(0, "Situation0506")
            TextBox431.Text = ReadDataView34_1(0, "Situation0601")
            TextBox432.Text = ReadDataView34_1(0, "Situation0602")
            TextBox433.Text = ReadDataView34_1(0, "Situation0603")
            TextBox434.Text = ReadDataView34_1(0, "Situation0604")
            TextBox435.Text = ReadDataView34_1(0, "Situation0605")
            TextBox436.Text = ReadDataView34_1(0, "Situation0606")

        End If

        '3段目読み込み
        DataView34_2.RowFilter = myFilter
        mycount = DataView34_2.Count()
        '基礎データの用意　Prepare basic datas
        If mycount > 0 Then
            Label400_2idx.Text = SelectIndex.ToString
            Label400_2item.Text = BuildingItem.ToString
            ' Same pattern for DataView34_2: Situation0701 to 0906 map onto TextBox437 to
            ' TextBox454, and Note goes to TextBox455.
            TextBox437.Text = ReadDataView34_2(0, "Situation0701")
            TextBox438.Text = ReadDataView34_2(0, "Situation0702")
            TextBox439.Text = ReadDataView34_2(0, "Situation0703")
            TextBox440.Text = ReadDataView34_2(0, "Situation0704")
            TextBox441.Text = ReadDataView34_2(0, "Situation0705")
            TextBox442.Text = ReadDataView34_2(0, "Situation0706")
            TextBox443.Text = ReadDataView34_2(0, "Situation0801")
            TextBox444.Text = ReadDataView34_2(0, "Situation0802")
            TextBox445.Text = ReadDataView34_2(0, "Situation0803")
            TextBox446.Text = ReadDataView34_2(0, "Situation0804")
            TextBox447.Text = ReadDataView34_2(0, "Situation0805")
            TextBox448.Text = ReadDataView34_2(0, "Situation0806")
            TextBox449.Text = ReadDataView34_2(0, "Situation0901")
            TextBox450.Text = ReadDataView34_2(0, "Situation0902")
            TextBox451.Text = ReadDataView34_2(0, "Situation0903")
            TextBox452.Text = ReadDataView34_2(0, "Situation0904")
            TextBox453.Text = ReadDataView34_2(0, "Situation0905")
            TextBox454.Text = ReadDataView34_2(0, "Situation0906")
            TextBox455.Text = ReadDataView34_2(0, "Note")

        End If

    End Sub


End Class
