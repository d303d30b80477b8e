' Loads the stored record for the selected housing entry into the controls of two tabs, and helps
' data entry on those tabs. The Reference routines each set the same HousingID filter on a
' DataView. If at least one row matches, they copy that row's columns into controls through small
' reader functions that turn DBNull into an empty string. The Leave handler fills prefecture and
' address from the postal code table in dsMail when a postal code box is left. The KeyPress
' handlers turn Enter into focus movement, and the Furigana handler appends converted readings to
' TextBox2002. The Leave and KeyPress handlers branch on the sender's TabIndex, so they rely on
' each control's TabIndex being equal to the number in its name.
Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the owner, representative, designer, supervisor and contractor fields from three data
    ''' views, each filtered to the same housing record. Each view is checked on its own, so a view
    ''' with no matching row does not stop the other views from loading.
    ''' </summary>
    Private Sub Reference02()
        '*** 備考その２ タブの参照処理 ***

        Dim Exp As String
        ' rc holds the row count left after each filter and is reused in turn for DataView2,
        ' DataView2_1 and DataView2_2.
        Dim rc As Integer
        Dim val(3) As Double

        ' The filter compares HousingID with SelectIndex. For SelectIndex 12 the expression is
        ' "HousingID = 12", and the same string is applied to all three views below.
        Exp = "HousingID = " & SelectIndex

        '設計者関係事項
        DataView2.RowFilter = Exp
        ' RowFilter has to be set before Count is read, because Count and the row index 0 used
        ' below refer to the filtered view, not the whole table.
        rc = DataView2.Count
        ' When no row matches, none of these controls is written, so they keep whatever text they
        ' showed before this call. When several rows match, only the first one (index 0) is used.
        If rc > 0 Then
            ' ReadDataView2 returns an empty string for a null column, so each Text assignment in
            ' this block receives a String rather than DBNull.
            Edit2001.Text = ReadDataView2(0, "OwnerName")       '建築主の氏名
            TextBox2002.Text = ReadDataView2(0, "OwnerKana")       '建築主の氏名ふりがな
            ' Mask controls get the stored postal code as plain text. The Leave handler looks up
            ' an address only when the paired address text box is empty, so an address loaded here
            ' is not replaced later by a lookup.
            Mask2003.Text = ReadDataView2(0, "OwnerMail")       '建築主の郵便番号
            ComboBox2004.Text = ReadDataView2(0, "OwnerAddress1") '建築主の住所（都道府県名）
            TextBox2005.Text = ReadDataView2(0, "OwnerAddress2") '建築主の住所
            TextBox2006.Text = ReadDataView2(0, "OwnerTel")       '建築主の連絡先　電話番号

            ' Each person block uses the same column pattern: Quolification, Regist1, Num1, Name,
            ' Office, Regist2, Num2, OfficeName, Mail, Address1, Address2, Tel. The numbered
            ' designers also have Books. The names are looked up as strings, so they must match
            ' the table's column names exactly as spelled here.
            ComboBox2007.Text = ReadDataView2(0, "RepreQuolification") '設計者の資格
            ComboBox2008.Text = ReadDataView2(0, "RepreRegist1") '設計者の登録番号
            TextBox2009.Text = ReadDataView2(0, "RepreNum1")  '設計者の登録番号
            TextBox2010.Text = ReadDataView2(0, "RepreName")  '設計者の氏名
            ComboBox2011.Text = ReadDataView2(0, "RepreOffice")         '設計者の資格
            ComboBox2012.Text = ReadDataView2(0, "RepreRegist2") '設計者の登録番号
            TextBox2013.Text = ReadDataView2(0, "RepreNum2")      '設計者の登録番号
            TextBox2014.Text = ReadDataView2(0, "RepreOfficeName")    '設計者の建築士事務所名
            Mask2015.Text = ReadDataView2(0, "RepreMail")       '設計者の事務所の所在地　郵便番号
            ComboBox2016.Text = ReadDataView2(0, "RepreAddress1") '設計者の事務所の所在地　住所　都道府県名
            TextBox2017.Text = ReadDataView2(0, "RepreAddress2")  '設計者の事務所の所在地　住所
            TextBox2018.Text = ReadDataView2(0, "RepreTel")       '設計者の事務所の所在地　連絡先　電話番号

            ' The four designer blocks differ only in the digit in the column name and in their
            ' control numbers, which advance by 13 per block. For example, Designer1Name goes to
            ' TextBox2022 and Designer2Name goes to TextBox2035.
            ComboBox2019.Text = ReadDataView2(0, "Designer1Quolification") '設計者１の資格
            ComboBox2020.Text = ReadDataView2(0, "Designer1Regist1") '設計者１の登録番号
            TextBox2021.Text = ReadDataView2(0, "Designer1Num1")  '設計者１の登録番号
            TextBox2022.Text = ReadDataView2(0, "Designer1Name")      '設計者１の氏名
            ComboBox2023.Text = ReadDataView2(0, "Designer1Office")      '設計者１の資格
            ComboBox2024.Text = ReadDataView2(0, "Designer1Regist2") '設計者１の登録番号
            TextBox2025.Text = ReadDataView2(0, "Designer1Num2")      '設計者１の登録番号
            TextBox2026.Text = ReadDataView2(0, "Designer1OfficeName")     '設計者１の建築士事務所名
            Mask2027.Text = ReadDataView2(0, "Designer1Mail")   '設計者１の事務所の所在地　郵便番号
            ComboBox2028.Text = ReadDataView2(0, "Designer1Address1") '設計者１の事務所の所在地　住所　都道府県名
            TextBox2029.Text = ReadDataView2(0, "Designer1Address2")  '設計者１の事務所の所在地　住所
            TextBox2030.Text = ReadDataView2(0, "Designer1Tel")       '設計者１の事務所の所在地　連絡先　電話番号
            TextBox2031.Text = ReadDataView2(0, "Designer1Books")     '設計者１の設計または工事監理に係る建築物の数

            ComboBox2032.Text = ReadDataView2(0, "Designer2Quolification") '設計者２の資格
            ComboBox2033.Text = ReadDataView2(0, "Designer2Regist1") '設計者２の登録番号
            TextBox2034.Text = ReadDataView2(0, "Designer2Num1")  '設計者２の登録番号
            TextBox2035.Text = ReadDataView2(0, "Designer2Name")      '設計者２の氏名
            ComboBox2036.Text = ReadDataView2(0, "Designer2Office")      '設計者２の資格
            ComboBox2037.Text = ReadDataView2(0, "Designer2Regist2") '設計者２の登録番号
            TextBox2038.Text = ReadDataView2(0, "Designer2Num2")      '設計者２の登録番号
            TextBox2039.Text = ReadDataView2(0, "Designer2OfficeName")     '設計者２の建築士事務所名
            Mask2040.Text = ReadDataView2(0, "Designer2Mail")   '設計者２の事務所の所在地　郵便番号
            ComboBox2041.Text = ReadDataView2(0, "Designer2Address1") '設計者２の事務所の所在地　住所　都道府県名
            TextBox2042.Text = ReadDataView2(0, "Designer2Address2")  '設計者２の事務所の所在地　住所
            TextBox2043.Text = ReadDataView2(0, "Designer2Tel")       '設計者２の事務所の所在地　連絡先　電話番号
            TextBox2044.Text = ReadDataView2(0, "Designer2Books")     '設計者２の設計または工事監理に係る建築物の数

            ComboBox2045.Text = ReadDataView2(0, "Designer3Quolification") '設計者３の資格
            ComboBox2046.Text = ReadDataView2(0, "Designer3Regist1") '設計者３の登録番号
            TextBox2047.Text = ReadDataView2(0, "Designer3Num1")  '設計者３の登録番号
            TextBox2048.Text = ReadDataView2(0, "Designer3Name")      '設計者３の氏名
            ComboBox2049.Text = ReadDataView2(0, "Designer3Office")      '設計者３の資格
            ComboBox2050.Text = ReadDataView2(0, "Designer3Regist2") '設計者３の登録番号
            TextBox2051.Text = ReadDataView2(0, "Designer3Num2")      '設計者３の登録番号
            TextBox2052.Text = ReadDataView2(0, "Designer3OfficeName")     '設計者３の建築士事務所名
            Mask2053.Text = ReadDataView2(0, "Designer3Mail")   '設計者３の事務所の所在地　郵便番号
            ComboBox2054.Text = ReadDataView2(0, "Designer3Address1") '設計者３の事務所の所在地　住所　都道府県名
            TextBox2055.Text = ReadDataView2(0, "Designer3Address2")  '設計者３の事務所の所在地　住所
            TextBox2056.Text = ReadDataView2(0, "Designer3Tel")       '設計者３の事務所の所在地　連絡先　電話番号
            TextBox2057.Text = ReadDataView2(0, "Designer3Books")     '設計者３の設計または工事監理に係る建築物の数

            ComboBox2058.Text = ReadDataView2(0, "Designer4Quolification") '設計者４の資格
            ComboBox2059.Text = ReadDataView2(0, "Designer4Regist1") '設計者４の登録番号
            TextBox2060.Text = ReadDataView2(0, "Designer4Num1")  '設計者４の登録番号
            TextBox2061.Text = ReadDataView2(0, "Designer4Name")      '設計者４の氏名
            ComboBox2062.Text = ReadDataView2(0, "Designer4Office")      '設計者４の資格
            ComboBox2063.Text = ReadDataView2(0, "Designer4Regist2") '設計者４の登録番号
            TextBox2064.Text = ReadDataView2(0, "Designer4Num2")      '設計者４の登録番号
            TextBox2065.Text = ReadDataView2(0, "Designer4OfficeName")     '設計者４の建築士事務所名
            Mask2066.Text = ReadDataView2(0, "Designer4Mail")   '設計者４の事務所の所在地　郵便番号
            ComboBox2067.Text = ReadDataView2(0, "Designer4Address1") '設計者４の事務所の所在地　住所　都道府県名
            TextBox2068.Text = ReadDataView2(0, "Designer4Address2")  '設計者４の事務所の所在地　住所
            TextBox2069.Text = ReadDataView2(0, "Designer4Tel")       '設計者４の事務所の所在地　連絡先　電話番号
            TextBox2070.Text = ReadDataView2(0, "Designer4Books")     '設計者４の設計または工事監理に係る建築物の数
        End If
        '工事監理者関係
        DataView2_1.RowFilter = Exp
        ' The first two supervisors come from DataView2_1. Supervisors three and four, the
        ' contractor and the note come from DataView2_2. Moving a field between these blocks
        ' therefore also means changing which reader function is called.
        rc = DataView2_1.Count
        If rc > 0 Then
            ' The supervisor blocks have the same thirteen columns as the designer blocks, Books
            ' included, and their control numbers likewise advance by 13 per person.
            ComboBox2103.Text = ReadDataView2_1(0, "Super1Quolification") '工事監理者１の資格
            ComboBox2104.Text = ReadDataView2_1(0, "Super1Regist1") '工事監理者１の登録番号
            TextBox2105.Text = ReadDataView2_1(0, "Super1Num1")  '工事監理者１の登録番号
            TextBox2106.Text = ReadDataView2_1(0, "Super1Name")      '工事監理者１の氏名
            ComboBox2107.Text = ReadDataView2_1(0, "Super1Office")      '工事監理者１の資格
            ComboBox2108.Text = ReadDataView2_1(0, "Super1Regist2") '工事監理者１の登録番号
            TextBox2109.Text = ReadDataView2_1(0, "Super1Num2")      '工事監理者１の登録番号
            TextBox2110.Text = ReadDataView2_1(0, "Super1OfficeName")     '工事監理者１の建築士事務所名
            Mask2111.Text = ReadDataView2_1(0, "Super1Mail")   '工事監理者１の事務所の所在地　郵便番号
            ComboBox2112.Text = ReadDataView2_1(0, "Super1Address1") '工事監理者１の事務所の所在地　住所　都道府県名
            TextBox2113.Text = ReadDataView2_1(0, "Super1Address2")  '工事監理者１の事務所の所在地　住所
            TextBox2114.Text = ReadDataView2_1(0, "Super1Tel")       '工事監理者１の事務所の所在地　連絡先　電話番号
            TextBox2115.Text = ReadDataView2_1(0, "Super1Books")     '工事監理者１の設計または工事監理に係る建築物の数

            ComboBox2116.Text = ReadDataView2_1(0, "Super2Quolification") '工事監理者２の資格
            ComboBox2117.Text = ReadDataView2_1(0, "Super2Regist1") '工事監理者２の登録番号
            TextBox2118.Text = ReadDataView2_1(0, "Super2Num1")  '工事監理者２の登録番号
            TextBox2119.Text = ReadDataView2_1(0, "Super2Name")      '工事監理者２の氏名
            ComboBox2120.Text = ReadDataView2_1(0, "Super2Office")      '工事監理者２の資格
            ComboBox2121.Text = ReadDataView2_1(0, "Super2Regist2") '工事監理者２の登録番号
            TextBox2122.Text = ReadDataView2_1(0, "Super2Num2")      '工事監理者２の登録番号
            TextBox2123.Text = ReadDataView2_1(0, "Super2OfficeName")     '工事監理者２の建築士事務所名
            Mask2124.Text = ReadDataView2_1(0, "Super2Mail")   '工事監理者２の事務所の所在地　郵便番号
            ComboBox2125.Text = ReadDataView2_1(0, "Super2Address1") '工事監理者２の事務所の所在地　住所　都道府県名
            TextBox2126.Text = ReadDataView2_1(0, "Super2Address2")  '工事監理者２の事務所の所在地　住所
            TextBox2127.Text = ReadDataView2_1(0, "Super2Tel")       '工事監理者２の事務所の所在地　連絡先　電話番号
            TextBox2128.Text = ReadDataView2_1(0, "Super2Books")     '工事監理者２の設計または工事監理に係る建築物の数
        End If

        ' DataView2_2 gets the same filter expression. Its block is skipped on its own when it has
        ' no matching row, even if DataView2_1 did match.
        DataView2_2.RowFilter = Exp
        rc = DataView2_2.Count
        If rc > 0 Then
            ComboBox2129.Text = ReadDataView2_2(0, "Super3Quolification") '工事監理者３の資格
            ComboBox2130.Text = ReadDataView2_2(0, "Super3Regist1") '工事監理者３の登録番号
            TextBox2131.Text = ReadDataView2_2(0, "Super3Num1")  '工事監理者３の登録番号
            TextBox2132.Text = ReadDataView2_2(0, "Super3Name")      '工事監理者３の氏名
            ComboBox2133.Text = ReadDataView2_2(0, "Super3Office")      '工事監理者３の資格
            ComboBox2134.Text = ReadDataView2_2(0, "Super3Regist2") '工事監理者３の登録番号
            TextBox2135.Text = ReadDataView2_2(0, "Super3Num2")      '工事監理者３の登録番号
            TextBox2136.Text = ReadDataView2_2(0, "Super3OfficeName")     '工事監理者３の建築士事務所名
            Mask2137.Text = ReadDataView2_2(0, "Super3Mail")   '工事監理者３の事務所の所在地　郵便番号
            ComboBox2138.Text = ReadDataView2_2(0, "Super3Address1") '工事監理者３の事務所の所在地　住所　都道府県名
            TextBox2139.Text = ReadDataView2_2(0, "Super3Address2")  '工事監理者３の事務所の所在地　住所
            TextBox2140.Text = ReadDataView2_2(0, "Super3Tel")       '工事監理者３の事務所の所在地　連絡先　電話番号
            TextBox2141.Text = ReadDataView2_2(0, "Super3Books")     '工事監理者３の設計または工事監理に係る建築物の数

            ComboBox2142.Text = ReadDataView2_2(0, "Super4Quolification") '工事監理者４の資格
            ComboBox2143.Text = ReadDataView2_2(0, "Super4Regist1") '工事監理者４の登録番号
            TextBox2144.Text = ReadDataView2_2(0, "Super4Num1")  '工事監理者４の登録番号
            TextBox2145.Text = ReadDataView2_2(0, "Super4Name")      '工事監理者４の氏名
            ComboBox2146.Text = ReadDataView2_2(0, "Super4Office")      '工事監理者４の資格
            ComboBox2147.Text = ReadDataView2_2(0, "Super4Regist2") '工事監理者４の登録番号
            TextBox2148.Text = ReadDataView2_2(0, "Super4Num2")      '工事監理者４の登録番号
            TextBox2149.Text = ReadDataView2_2(0, "Super4OfficeName")     '工事監理者４の建築士事務所名
            Mask2150.Text = ReadDataView2_2(0, "Super4Mail")   '工事監理者４の事務所の所在地　郵便番号
            ComboBox2151.Text = ReadDataView2_2(0, "Super4Address1") '工事監理者４の事務所の所在地　住所　都道府県名
            TextBox2152.Text = ReadDataView2_2(0, "Super4Address2")  '工事監理者４の事務所の所在地　住所
            TextBox2153.Text = ReadDataView2_2(0, "Super4Tel")       '工事監理者４の事務所の所在地　連絡先　電話番号
            TextBox2154.Text = ReadDataView2_2(0, "Super4Books")     '工事監理者４の設計または工事監理に係る建築物の数

            ' The contractor has a single registration pair (ConstRegist, ConstNum) instead of
            ' two. Its postal code Mask2159 is paired in the Leave handler with ComboBox2160 and
            ' TextBox2161.
            TextBox2155.Text = ReadDataView2_2(0, "ConstName")   '工事施工者　氏名
            ComboBox2156.Text = ReadDataView2_2(0, "ConstRegist") '工事施工者　建設業許可番号
            TextBox2157.Text = ReadDataView2_2(0, "ConstNum") '工事施工者　建設業許可番号
            TextBox2158.Text = ReadDataView2_2(0, "ConstOfficeName") '工事施工者　営業所名
            Mask2159.Text = ReadDataView2_2(0, "ConstMail")   '工事施工者　事務所の所在地の郵便番号
            ComboBox2160.Text = ReadDataView2_2(0, "ConstAddress1") '工事施工者　事務所の所在地の住所
            TextBox2161.Text = ReadDataView2_2(0, "ConstAddress2")  '工事施工者　事務所の所在地の住所
            TextBox2162.Text = ReadDataView2_2(0, "ConstTel")       '工事施工者　事務所の所在地　連絡先　電話番号
            ' The Note column is the last value this routine loads.
            TextBox2163.Text = ReadDataView2_2(0, "Note")           '備考
        End If
    End Sub

    ''' <summary>
    ''' Reads one column of one row from DataView2 by row position and column name. DBNull becomes
    ''' an empty string, and any other value goes through CStr. rn must be below the view's current
    ''' Count and itm must name an existing column, or the indexer throws; this is why callers pass
    ''' row 0 only after checking that Count is above zero.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String

        '*** 備考その２タブのデータビューのデータを取り込む関数
        If IsDBNull(DataView2.Item(rn).Item(itm)) = True Then
            ReadDataView2 = ""
        Else
            ' CStr also formats columns that are not strings, so a numeric column holding 3 comes
            ' back as "3".
            ReadDataView2 = CStr(DataView2.Item(rn).Item(itm))
        End If

    End Function

    ''' <summary>
    ''' Same null-to-empty rule as ReadDataView2, but tied to DataView2_1. The view is fixed inside
    ''' each reader function rather than passed in, which is why each view needs its own copy of
    ''' this function.
    ''' </summary>
    Private Function ReadDataView2_1(ByVal rn As Integer, ByVal itm As String) As String

        '*** 備考その２タブのデータビューのデータを取り込む関数
        If IsDBNull(DataView2_1.Item(rn).Item(itm)) = True Then
            ReadDataView2_1 = ""
        Else
            ReadDataView2_1 = CStr(DataView2_1.Item(rn).Item(itm))
        End If

    End Function

    ''' <summary>
    ''' Same rule again, for DataView2_2. It is only valid after DataView2_2 has been filtered and
    ''' found to have at least one row.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String

        '*** 備考その２タブのデータビューのデータを取り込む関数
        If IsDBNull(DataView2_2.Item(rn).Item(itm)) = True Then
            ReadDataView2_2 = ""
        Else
            ReadDataView2_2 = CStr(DataView2_2.Item(rn).Item(itm))
        End If

    End Function

    ''' <summary>
    ''' Loads the second building-site tab from DataView3 with the same HousingID filter and the
    ''' same first-row rule as Reference02. With no matching row, the controls keep their previous
    ''' text.
    ''' </summary>
    Private Sub Reference03()
        '*** 建築場所その２ タブの参照処理 ***

        Dim Exp As String

        Exp = "HousingID = " & SelectIndex
        DataView3.RowFilter = Exp
        ' rc is the filtered count, so row index 0 below is valid only when rc is above zero.
        Dim rc As Integer = DataView3.Count
        If rc > 0 Then
            ' Each site address is split into a combo box and a text box, with the combo box
            ' taking the first of the two columns, in the same way the person blocks pair Address1
            ' with a combo box.
            ComboBox3001.Text = ReadDataView3(0, "Address0101")    '建築場所その２の住所
            TextBox3002.Text = ReadDataView3(0, "Address0102")    '建築場所その２の住所
            ComboBox3003.Text = ReadDataView3(0, "Address0201")    '敷地に接する道路１の住所
            TextBox3004.Text = ReadDataView3(0, "Address0202")    '敷地に接する道路１の住所

            ' Start and completion dates are stored as separate year, month and day columns and
            ' shown in separate text boxes. They are not combined or checked as a date here.
            TextBox3018.Text = ReadDataView3(0, "StartDateYear") '着工予定年月日　年
            TextBox3019.Text = ReadDataView3(0, "StartDateMonth") '着工予定年月日　月
            TextBox3020.Text = ReadDataView3(0, "StartDateDay") '着工予定年月日　日
            TextBox3021.Text = ReadDataView3(0, "CompletDateYear") '完了予定年月日　年
            TextBox3022.Text = ReadDataView3(0, "CompletDateMonth") '完了予定年月日　月
            TextBox3023.Text = ReadDataView3(0, "CompletDateDay") '完了予定年月日　日
        End If

    End Sub

    ''' <summary>
    ''' Returns the named column of row rn in DataView3 as a string, with DBNull turned into an
    ''' empty string. The same index and column-name rules as ReadDataView2 apply.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String

        '*** 建築場所その２タブのデータビューのデータを取り込む関数
        If IsDBNull(DataView3.Item(rn).Item(itm)) = True Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = CStr(DataView3.Item(rn).Item(itm))
        End If

    End Function
    ''' <summary>
    ''' Hides the six list boxes named here in one step. It only changes Visible, so their items and
    ''' selection stay as they are.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        'コンボボックスリスト非表示のメニューファンクション
        ListBox1101.Visible = False
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2241.Visible = False

        ListBox3101.Visible = False
        ListBox3104.Visible = False
    End Sub

    '*** フリガナ変換
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString

        '*** フリガナコンバート部品のデフォルト処理 ***

        TextBox2002.Text &= e.ReadString
    End Sub

    '*** 郵便番号による住所自動入力 ***
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles _
    Mask2150.Leave, Mask2137.Leave, Mask2124.Leave, Mask2066.Leave, Mask2053.Leave, Mask2040.Leave, Mask2159.Leave, Mask2111.Leave, Mask2027.Leave, Mask2015.Leave, Mask2003.Leave

        '*** 郵便番号から郵便番号テーブルの情報により住所の自動入力 ***

        On Error GoTo L0

        ' adr holds either the prefecture or the address text taken from the found row, just
        ' before that text is copied to a control.
        Dim adr As String
        ' zip is the mask's Value and is used as the primary-key value for Rows.Find, so the
        ' table's key has to be stored in the same form as that Value.
        Dim zip As String
        ' rw is Nothing when Find finds no matching key. Reading a column from it then raises an
        ' error, which the On Error statement sends to L0, so an unknown postal code leaves both
        ' target controls unchanged.
        Dim rw As DataRow
        Dim tb As Integer

        ' sender is read late bound. Its TabIndex must equal the number in the mask's name (for
        ' example Mask2027 has TabIndex 2027), otherwise no Case matches and nothing is filled.
        tb = CInt(sender.tabindex)

        ' Each Case pairs one postal code mask with its prefecture combo box and its address text
        ' box, which carry the next two numbers. For example, Mask2040 fills ComboBox2041 and
        ' TextBox2042. Each of the eleven masks in the Handles list has its own Case.
        Select Case tb
            Case 2003
                ' The lookup runs only when the address box is still empty and the mask text is
                ' exactly 8 characters long, so an address already in the text box is not
                ' replaced. VB's And evaluates both conditions here.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    zip = Mask2003.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    ' Prefecture and address are checked for DBNull separately, so a row with only
                    ' one of them filled still sets that one control.
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2004.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2005.Text = adr
                    End If
                End If

            ' Same steps for Mask2015, which fills ComboBox2016 and TextBox2017.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    zip = Mask2015.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2016.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2017.Text = adr
                    End If
                End If

            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    zip = Mask2027.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2028.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2029.Text = adr
                    End If
                End If
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    zip = Mask2040.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2041.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2042.Text = adr
                    End If
                End If

            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    zip = Mask2053.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2054.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2055.Text = adr
                    End If
                End If
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    zip = Mask2066.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2067.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2068.Text = adr
                    End If
                End If


            ' The supervisor masks follow the same pattern. A new mask needs both an entry in the
            ' Handles list and a Case here, or leaving it does nothing.
            Case 2111
                If TextBox2113.TextLength = 0 And Mask2111.TextLength = 8 Then
                    zip = Mask2111.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2112.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2113.Text = adr
                    End If
                End If
            Case 2124
                If TextBox2126.TextLength = 0 And Mask2124.TextLength = 8 Then
                    zip = Mask2124.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2125.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2126.Text = adr
                    End If
                End If
            Case 2137
                If TextBox2139.TextLength = 0 And Mask2137.TextLength = 8 Then
                    zip = Mask2137.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2138.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2139.Text = adr
                    End If
                End If


            Case 2150
                If TextBox2152.TextLength = 0 And Mask2150.TextLength = 8 Then
                    zip = Mask2150.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2151.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2152.Text = adr
                    End If
                End If

            ' The contractor's mask fills ComboBox2160 and TextBox2161 under the same
            ' empty-address and 8-character rule.
            Case 2159
                If TextBox2161.TextLength = 0 And Mask2159.TextLength = 8 Then
                    zip = Mask2159.Value
                    rw = dsMail.郵便番号テーブル.Rows.Find(zip)
                    If IsDBNull(rw("都道府県")) = False Then
                        adr = CStr(rw("都道府県"))
                        ComboBox2160.Text = adr
                    End If
                    If IsDBNull(rw("住所")) = False Then
                        adr = CStr(rw("住所"))
                        TextBox2161.Text = adr
                    End If
                End If
        End Select
' L0 is the single exit, reached both after normal completion and after any error raised during
' the lookup.
L0:
    End Sub

    ''' <summary>
    ''' Sets DispFlag entries 0 through 18 to zero, which is 19 values, so DispFlag must have an
    ''' upper bound of at least 18.
    ''' </summary>
    Private Sub ClearDispFlag()

        '*** タブコントロールへの表示状況のフラグ ***

        Dim i As Integer
        For i = 0 To 18
            DispFlag(i) = 0
        Next i
    End Sub

    ''' <summary>
    ''' Turns Enter into field-to-field movement for the controls numbered 1001 to 1006. The control
    ''' with TabIndex 1006 sends focus back to ComboBox1001, and any other sender moves on in tab
    ''' order.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1004.KeyPress, TextBox1003.KeyPress, TextBox1002.KeyPress, TextBox1005.KeyPress, ComboBox1001.KeyPress, TextBox1006.KeyPress
        '*** Enterキーでのイベントファンクション ***
        If CStr(e.KeyChar) = vbCr Then
            ' Setting Handled keeps the control from processing the carriage return itself, so
            ' Enter only moves focus.
            e.Handled = True

            Dim tb As Integer

            ' As in the Leave handler, the branch relies on each control's TabIndex matching the
            ' number in its name.
            tb = CInt(sender.tabindex)

            Select Case tb
                Case 1006
                    ComboBox1001.Focus()
                Case Else
                    ' SelectNextControl moves forward from the active control among tab-stop
                    ' controls, nested ones included, and wraps around at the end of the
                    ' container.
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same Enter handling for the long list of controls numbered in the 2000s. Enter on
    ''' TextBox2163, the note box, sends focus back to Edit2001, which is not in the Handles list
    ''' itself.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2154.KeyPress, TextBox2153.KeyPress, TextBox2149.KeyPress, TextBox2145.KeyPress, ComboBox2147.KeyPress, ComboBox2143.KeyPress, ComboBox2146.KeyPress, ComboBox2142.KeyPress, ComboBox2151.KeyPress, TextBox2152.KeyPress, TextBox2148.KeyPress, TextBox2144.KeyPress, TextBox2141.KeyPress, TextBox2140.KeyPress, TextBox2136.KeyPress, TextBox2132.KeyPress, ComboBox2134.KeyPress, ComboBox2130.KeyPress, ComboBox2133.KeyPress, ComboBox2129.KeyPress, ComboBox2138.KeyPress, TextBox2139.KeyPress, TextBox2135.KeyPress, TextBox2131.KeyPress, TextBox2128.KeyPress, TextBox2127.KeyPress, TextBox2123.KeyPress, TextBox2119.KeyPress, ComboBox2121.KeyPress, ComboBox2117.KeyPress, ComboBox2120.KeyPress, ComboBox2116.KeyPress, ComboBox2125.KeyPress, TextBox2126.KeyPress, TextBox2122.KeyPress, TextBox2118.KeyPress, TextBox2115.KeyPress, TextBox2068.KeyPress, TextBox2064.KeyPress, TextBox2061.KeyPress, TextBox2060.KeyPress, TextBox2065.KeyPress, ComboBox2063.KeyPress, ComboBox2059.KeyPress, ComboBox2062.KeyPress, TextBox2070.KeyPress, ComboBox2058.KeyPress, TextBox2069.KeyPress, ComboBox2067.KeyPress, TextBox2055.KeyPress, TextBox2051.KeyPress, TextBox2048.KeyPress, TextBox2047.KeyPress, TextBox2052.KeyPress, ComboBox2050.KeyPress, ComboBox2046.KeyPress, ComboBox2049.KeyPress, TextBox2057.KeyPress, ComboBox2045.KeyPress, TextBox2056.KeyPress, ComboBox2054.KeyPress, TextBox2031.KeyPress, TextBox2162.KeyPress, TextBox2158.KeyPress, TextBox2114.KeyPress, TextBox2110.KeyPress, TextBox2106.KeyPress, TextBox2030.KeyPress, TextBox2026.KeyPress, TextBox2022.KeyPress, TextBox2018.KeyPress, TextBox2014.KeyPress, TextBox2010.KeyPress, TextBox2006.KeyPress, ComboBox2156.KeyPress, ComboBox2108.KeyPress, ComboBox2024.KeyPress, ComboBox2012.KeyPress, ComboBox2104.KeyPress, ComboBox2020.KeyPress, ComboBox2008.KeyPress, ComboBox2107.KeyPress, ComboBox2023.KeyPress, ComboBox2011.KeyPress, ComboBox2103.KeyPress, ComboBox2019.KeyPress, ComboBox2007.KeyPress, ComboBox2160.KeyPress, ComboBox2112.KeyPress, ComboBox2028.KeyPress, ComboBox2016.KeyPress, ComboBox2004.KeyPress, TextBox2163.KeyPress, TextBox2161.KeyPress, TextBox2157.KeyPress, TextBox2155.KeyPress, TextBox2113.KeyPress, TextBox2109.KeyPress, TextBox2105.KeyPress, TextBox2029.KeyPress, TextBox2025.KeyPress, TextBox2021.KeyPress, TextBox2017.KeyPress, TextBox2013.KeyPress, TextBox2009.KeyPress, TextBox2005.KeyPress, TextBox2002.KeyPress, TextBox2042.KeyPress, TextBox2038.KeyPress, TextBox2035.KeyPress, TextBox2034.KeyPress, TextBox2039.KeyPress, ComboBox2037.KeyPress, ComboBox2033.KeyPress, ComboBox2036.KeyPress, TextBox2044.KeyPress, ComboBox2032.KeyPress, TextBox2043.KeyPress, ComboBox2041.KeyPress

        '*** Enterキーでのイベントファンクション ***

        If CStr(e.KeyChar) = vbCr Then
            e.Handled = True

            Dim tb As Integer

            tb = CInt(sender.tabindex)

            Select Case tb
                ' A control added to this group needs its KeyPress event added to the Handles
                ' list, or Enter in it will not move focus.
                Case 2163
                    Edit2001.Focus()
                Case Else
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same Enter handling for the controls numbered in the 3000s. TabIndex 3026 is treated as the
    ''' last stop of this group.
    ''' </summary>
    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3025.KeyPress, TextBox3024.KeyPress, ComboBox3017.KeyPress, TextBox3016.KeyPress, TextBox3015.KeyPress, TextBox3014.KeyPress, TextBox3013.KeyPress, ComboBox3009.KeyPress, ComboBox3008.KeyPress, ComboBox3006.KeyPress, ComboBox3005.KeyPress, TextBox3004.KeyPress, TextBox3002.KeyPress, ComboBox3003.KeyPress, ComboBox3001.KeyPress, TextBox3023.KeyPress, TextBox3022.KeyPress, TextBox3021.KeyPress, TextBox3020.KeyPress, TextBox3019.KeyPress, TextBox3018.KeyPress, TextBox3026.KeyPress, ComboBox3007.KeyPress
        '*** Enterキーでのイベントファンクション ***
        If CStr(e.KeyChar) = vbCr Then
            e.Handled = True

            Dim tb As Integer

            tb = CInt(sender.tabindex)

            Select Case tb
                ' Enter on TextBox3026 returns focus to ComboBox3001, the first control of this
                ' group, instead of moving on in tab order.
                Case 3026
                    ComboBox3001.Focus()
                Case Else
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

End Class
