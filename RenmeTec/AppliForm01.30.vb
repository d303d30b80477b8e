Option Strict Off
Option Explicit On

Imports System.Math
Imports C1.Win.C1FlexGrid
Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    '****************************************************************
    '　パネルのテキストをクリア
    '****************************************************************
    Private Sub ClearPanel(ByVal n As Integer)

        ' n picks the panel: 1 building summary, 2 room list, 3 totals, 4 building overview, 5
        ' sections. Any other value matches no Case and clears nothing.
        Select Case n
            Case 1
                '住宅「建築物の概要」を初期化

                TextBox1001.Text = ""
                ' Each assignment in this method sets a Text property. A TextBox or ComboBox
                ' raises TextChanged when its text actually changes, so any handler wired to these
                ' controls runs while the panel is half cleared. Such a handler must cope with
                ' neighbouring fields that are still filled or already blank.
                TextBox1002.Text = ""
                TextBox1003.Text = ""
                TextBox1004.Text = ""
                TextBox1005.Text = ""
                TextBox1006.Text = ""
                TextBox1007.Text = ""
                TextBox1008.Text = ""
            ' Case 2 mixes TextBox, Edit, Mask and ComboBox controls. Only their Text property is
            ' set, so item lists and any other state these controls hold are left as they were.
            Case 2
                '住宅「室一覧表」を初期化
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
                ' The names jump from 2070 to 2087 here. Only the controls written out are
                ' cleared, so a control numbered in that range keeps its text unless a line for it
                ' is added.
                TextBox2087.Text = ""
                TextBox2088.Text = ""
                Mask2089.Text = ""
                ComboBox2090.Text = ""
                TextBox2091.Text = ""
                TextBox2092.Text = ""
                TextBox2093.Text = ""
                TextBox2094.Text = ""
                TextBox2095.Text = ""
                TextBox2096.Text = ""
                Mask2097.Text = ""
                ComboBox2098.Text = ""
                TextBox2099.Text = ""
                TextBox2100.Text = ""
                TextBox2101.Text = ""
                TextBox2102.Text = ""
                TextBox2103.Text = ""
                TextBox2104.Text = ""
                Mask2105.Text = ""
                ComboBox2106.Text = ""
                TextBox2107.Text = ""
                TextBox2108.Text = ""
                TextBox2109.Text = ""
                TextBox2110.Text = ""
                TextBox2111.Text = ""
                TextBox2112.Text = ""
                Mask2113.Text = ""
                ComboBox2114.Text = ""
                TextBox2115.Text = ""
                TextBox2116.Text = ""
                TextBox2117.Text = ""
                TextBox2118.Text = ""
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
                TextBox2171.Text = ""
                ComboBox2172.Text = "" '再建築不可
                TextBox2173.Text = ""
                TextBox2174.Text = ""
                Mask2175.Text = ""
                ComboBox2176.Text = "" '備考１
                TextBox2177.Text = ""
                TextBox2178.Text = ""
                ' TextBox2179 is the last plain field of the room list. What follows resets the
                ' four check box and structure label pairs.
                TextBox2179.Text = ""
                ' Each SetCheckBox call runs before its label is cleared, so the label ends up
                ' empty whatever text the call may have put on it. Keep this order when adding
                ' pairs.
                SetCheckBox21(0)
                LabelKozo1.Text = "" '構造名称１
                SetCheckBox22(0)
                LabelKozo2.Text = "" '構造名称2
                SetCheckBox23(0)
                LabelKozo3.Text = "" '構造名称3
                SetCheckBox24(0)
                LabelKozo4.Text = "" '構造名称4

            ' Case 3 calls SetCheckBox31 to SetCheckBox35, each time followed by one label, and
            ' otherwise only blanks Text on combo boxes, text boxes and Number controls.
            Case 3
                '集計　総括表テーブル を初期化
                ComboBox3001.Text = ""
                TextBox3002.Text = ""
                ComboBox3003.Text = ""
                TextBox3004.Text = ""
                ' Same order as in Case 2: reset the check box first, then blank its label.
                SetCheckBox31(0)
                Label3005.Text = ""
                SetCheckBox32(0)
                ' Nothing numbered 3006 to 3010 or 3012 to 3014 is cleared between Label3005 and
                ' Label3011.
                Label3011.Text = ""
                ' Number controls are also cleared by setting Text to "", not by assigning a
                ' numeric value. How a blank text reads back as a number depends on that control.
                TextBox3015.Text = ""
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
                ComboBox3026.Text = ""
                ComboBox3027.Text = ""
                ComboBox3028.Text = ""
                ComboBox3029.Text = ""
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
                Number3040.Text = ""
                Number3041.Text = ""
                TextBox3042.Text = ""
                TextBox3043.Text = ""
                ComboBox3044.Text = ""
                SetCheckBox33(0)
                Label3045.Text = ""
                ' The numbering skips 3046 to 3051 between Label3045 and Number3052. None of those
                ' numbers is cleared by this case.
                Number3052.Text = ""
                Number3053.Text = ""
                Number3054.Text = ""
                Number3055.Text = ""
                Number3056.Text = ""
                Number3057.Text = ""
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
                Number3071.Text = ""
                Number3072.Text = ""
                Number3073.Text = ""
                Number3074.Text = ""
                Number3075.Text = ""
                Number3076.Text = ""
                Number3077.Text = ""
                Number3078.Text = ""
                Number3079.Text = ""
                Number3080.Text = ""
                ComboBox3081.Text = ""
                ComboBox3082.Text = ""
                SetCheckBox34(0)
                Label3083.Text = ""
                SetCheckBox35(0)
                Label3085.Text = ""
                ' Numbers 3084, 3086, 3087 and 3089 fall between the names here and are not
                ' cleared.
                TextBox3088.Text = ""
                TextBox3090.Text = ""
                TextBox3091.Text = ""
                TextBox3092.Text = ""
                TextBox3093.Text = ""
                TextBox3094.Text = ""
                TextBox3095.Text = ""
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
                TextBox3111.Text = ""
                TextBox3112.Text = ""
            ' Case 4 starts at 4002 with text box and combo box pairs up to ComboBox4011. The run
            ' then jumps from Label4012 to ComboBox4019.
            Case 4
                '集計　建物概要
                TextBox4002.Text = ""
                ComboBox4003.Text = ""
                TextBox4004.Text = ""
                ComboBox4005.Text = ""
                TextBox4006.Text = ""
                ComboBox4007.Text = ""
                TextBox4008.Text = ""
                ComboBox4009.Text = ""
                TextBox4010.Text = ""
                ComboBox4011.Text = ""
                ' Same check-box-then-label order as above.
                SetCheckBox41(0)
                Label4012.Text = ""
                ComboBox4019.Text = ""
                ComboBox4020.Text = ""
                ComboBox4021.Text = ""
                TextBox4022.Text = ""
                TextBox4023.Text = ""

                TextBox4024.Text = ""
                TextBox4025.Text = ""
                Number4026.Text = ""
                Number4027.Text = ""
                TextBox4028.Text = ""
                TextBox4029.Text = ""
                ' Same check-box-then-label order as above.
                SetCheckBox07(0)
                Label4030.Text = ""
                ComboBox4032.Text = "" '合算　機械
                TextBox4033.Text = ""
                TextBox4034.Text = ""
                ' From TextBox4035 the controls repeat in fours: one TextBox, then three Number
                ' controls, through TextBox4071 and Number4072 to Number4074. Number4075 to
                ' Number4077 close the run as three more Number controls.
                TextBox4035.Text = ""
                Number4036.Text = ""
                Number4037.Text = ""
                Number4038.Text = ""
                TextBox4039.Text = ""
                Number4040.Text = ""
                Number4041.Text = ""
                Number4042.Text = ""
                TextBox4043.Text = ""
                Number4044.Text = ""
                Number4045.Text = ""
                Number4046.Text = ""
                TextBox4047.Text = ""
                Number4048.Text = ""
                Number4049.Text = ""
                Number4050.Text = ""
                TextBox4051.Text = ""
                Number4052.Text = ""
                Number4053.Text = ""
                Number4054.Text = ""
                TextBox4055.Text = ""
                Number4056.Text = ""
                Number4057.Text = ""
                Number4058.Text = ""
                TextBox4059.Text = ""
                Number4060.Text = ""
                Number4061.Text = ""
                Number4062.Text = ""
                TextBox4063.Text = ""
                Number4064.Text = ""
                Number4065.Text = ""
                Number4066.Text = ""
                TextBox4067.Text = ""
                Number4068.Text = ""
                Number4069.Text = ""
                Number4070.Text = ""
                TextBox4071.Text = ""
                Number4072.Text = ""
                Number4073.Text = ""
                Number4074.Text = ""
                Number4075.Text = ""
                Number4076.Text = ""
                Number4077.Text = ""
                TextBox4078.Text = ""
                TextBox4079.Text = ""
                TextBox4080.Text = ""
                TextBox4081.Text = ""
                ComboBox4082.Text = "" '合算　機械
                TextBox4083.Text = ""
                TextBox4084.Text = ""
            Case 5
                '住宅（区画）
                TextBox5003.Text = ""
                TextBox5004.Text = ""
                TextBox5005.Text = ""
                TextBox5006.Text = ""
                ' From TextBox5007 the controls come in threes: TextBox, ComboBox, Number, up to
                ' Number5024. TextBox5025 and TextBox5026 finish the panel.
                TextBox5007.Text = ""
                ComboBox5008.Text = ""
                Number5009.Text = ""
                TextBox5010.Text = ""
                ComboBox5011.Text = ""
                Number5012.Text = ""
                TextBox5013.Text = ""
                ComboBox5014.Text = ""
                Number5015.Text = ""
                TextBox5016.Text = ""
                ComboBox5017.Text = ""
                Number5018.Text = ""
                TextBox5019.Text = ""
                ComboBox5020.Text = ""
                Number5021.Text = ""
                TextBox5022.Text = ""
                ComboBox5023.Text = ""
                Number5024.Text = ""
                TextBox5025.Text = ""
                TextBox5026.Text = ""
        End Select
    End Sub


    '****************************************************************
    '　層別テーブル　登録処理
    '  PushTable4
    '****************************************************************

    Private Sub PushTable4(ByVal rn As Integer)

        ' Copies view row rn into Layer4 field by field, and mirrors the floor areas into the
        ' FloorArea array. Null cells arrive as "" or 0 through the ReadDataView4 helpers, so
        ' Layer4 never holds DBNull.
        Layer4.UseClass1 = ReadDataView4(rn, "UseClass1")
        ' Use classes and names come in five pairs read as strings. If a column holds a number,
        ' the implicit conversion turns it into text, and that text takes the current culture's
        ' format.
        Layer4.UseName1 = ReadDataView4(rn, "UseName1")
        Layer4.UseClass2 = ReadDataView4(rn, "UseClass2")
        Layer4.UseName2 = ReadDataView4(rn, "UseName2")
        Layer4.UseClass3 = ReadDataView4(rn, "UseClass3")
        Layer4.UseName3 = ReadDataView4(rn, "UseName3")
        Layer4.UseClass4 = ReadDataView4(rn, "UseClass4")
        Layer4.UseName4 = ReadDataView4(rn, "UseName4")
        Layer4.UseClass5 = ReadDataView4(rn, "UseClass5")
        Layer4.UseName5 = ReadDataView4(rn, "UseName5")
        ' ConstClass, LayerNumb1 to LayerNumb4, CheckExistence and every xx01 floor column go
        ' through the Integer reader, so a fraction stored in them is rounded on the way in.
        Layer4.ConstClass = ReadDataView4int(rn, "ConstClass")
        ' Structure1, Structure2 and FireResist use the string reader, so a null in any of them
        ' cannot be told from a blank entry once it is in Layer4.
        Layer4.Structure1 = ReadDataView4(rn, "Structure1")
        Layer4.Structure2 = ReadDataView4(rn, "Structure2")
        Layer4.FireResist = ReadDataView4(rn, "FireResist")
        Layer4.LayerNumb1 = ReadDataView4int(rn, "LayerNumb1")
        Layer4.LayerNumb2 = ReadDataView4int(rn, "LayerNumb2")
        Layer4.LayerNumb3 = ReadDataView4int(rn, "LayerNumb3")
        Layer4.LayerNumb4 = ReadDataView4int(rn, "LayerNumb4")
        ' HeightMax and HeightEavesMax keep their fractions through the Double reader, unlike the
        ' LayerNumb values just above.
        Layer4.HeightMax = ReadDataView4dbl(rn, "HeightMax")
        Layer4.HeightEavesMax = ReadDataView4dbl(rn, "HeightEavesMax")
        ' Both equipment kinds stay as text, with no check that they match any list.
        Layer4.EquipmentKind1 = ReadDataView4(rn, "EquipmentKind1")
        Layer4.EquipmentKind2 = ReadDataView4(rn, "EquipmentKind2")
        ' CheckExistence is read as a whole number, while the class and the two numbers after it
        ' are read as text. CheckExistenceNum1 and CheckExistenceNum2 therefore go into Layer4
        ' without any numeric check.
        Layer4.CheckExistence = ReadDataView4int(rn, "CheckExistence")
        Layer4.CheckExistenceClass = ReadDataView4(rn, "CheckExistenceClass")
        Layer4.CheckExistenceNum1 = ReadDataView4(rn, "CheckExistenceNum1")
        Layer4.CheckExistenceNum2 = ReadDataView4(rn, "CheckExistenceNum2")

        ' The four-digit suffix is floor then slot: 01 is read as Integer, 02 and 03 as Double.
        ' Floors run 01 to 10.
        Layer4.FloorArea0101 = ReadDataView4int(rn, "FloorArea0101")
        Layer4.FloorArea0102 = ReadDataView4dbl(rn, "FloorArea0102")
        ' FloorArea(i, 0) and FloorArea(i, 1) hold the 02 and 03 columns of floor i + 1. For
        ' example, FloorArea0302 lands in FloorArea(2, 0) and FloorArea1003 in FloorArea(9, 1), so
        ' the array needs at least 10 by 2 slots. The 01 columns are not mirrored.
        FloorArea(0, 0) = Layer4.FloorArea0102
        Layer4.FloorArea0103 = ReadDataView4dbl(rn, "FloorArea0103")
        FloorArea(0, 1) = Layer4.FloorArea0103
        ' Floors 2 to 10 repeat floor 1's five steps unchanged. When adding a floor, keep the
        ' FloorArea row index one below the floor number in the column name.
        Layer4.FloorArea0201 = ReadDataView4int(rn, "FloorArea0201")
        Layer4.FloorArea0202 = ReadDataView4dbl(rn, "FloorArea0202")
        FloorArea(1, 0) = Layer4.FloorArea0202
        Layer4.FloorArea0203 = ReadDataView4dbl(rn, "FloorArea0203")
        FloorArea(1, 1) = Layer4.FloorArea0203
        Layer4.FloorArea0301 = ReadDataView4int(rn, "FloorArea0301")
        Layer4.FloorArea0302 = ReadDataView4dbl(rn, "FloorArea0302")
        FloorArea(2, 0) = Layer4.FloorArea0302
        Layer4.FloorArea0303 = ReadDataView4dbl(rn, "FloorArea0303")
        FloorArea(2, 1) = Layer4.FloorArea0303
        Layer4.FloorArea0401 = ReadDataView4int(rn, "FloorArea0401")
        Layer4.FloorArea0402 = ReadDataView4dbl(rn, "FloorArea0402")
        FloorArea(3, 0) = Layer4.FloorArea0402
        Layer4.FloorArea0403 = ReadDataView4dbl(rn, "FloorArea0403")
        FloorArea(3, 1) = Layer4.FloorArea0403
        Layer4.FloorArea0501 = ReadDataView4int(rn, "FloorArea0501")
        Layer4.FloorArea0502 = ReadDataView4dbl(rn, "FloorArea0502")
        FloorArea(4, 0) = Layer4.FloorArea0502
        Layer4.FloorArea0503 = ReadDataView4dbl(rn, "FloorArea0503")
        FloorArea(4, 1) = Layer4.FloorArea0503
        Layer4.FloorArea0601 = ReadDataView4int(rn, "FloorArea0601")
        Layer4.FloorArea0602 = ReadDataView4dbl(rn, "FloorArea0602")
        FloorArea(5, 0) = Layer4.FloorArea0602
        Layer4.FloorArea0603 = ReadDataView4dbl(rn, "FloorArea0603")
        FloorArea(5, 1) = Layer4.FloorArea0603
        Layer4.FloorArea0701 = ReadDataView4int(rn, "FloorArea0701")
        Layer4.FloorArea0702 = ReadDataView4dbl(rn, "FloorArea0702")
        FloorArea(6, 0) = Layer4.FloorArea0702
        Layer4.FloorArea0703 = ReadDataView4dbl(rn, "FloorArea0703")
        FloorArea(6, 1) = Layer4.FloorArea0703
        Layer4.FloorArea0801 = ReadDataView4int(rn, "FloorArea0801")
        Layer4.FloorArea0802 = ReadDataView4dbl(rn, "FloorArea0802")
        FloorArea(7, 0) = Layer4.FloorArea0802
        Layer4.FloorArea0803 = ReadDataView4dbl(rn, "FloorArea0803")
        FloorArea(7, 1) = Layer4.FloorArea0803
        Layer4.FloorArea0901 = ReadDataView4int(rn, "FloorArea0901")
        Layer4.FloorArea0902 = ReadDataView4dbl(rn, "FloorArea0902")
        FloorArea(8, 0) = Layer4.FloorArea0902
        Layer4.FloorArea0903 = ReadDataView4dbl(rn, "FloorArea0903")
        FloorArea(8, 1) = Layer4.FloorArea0903
        ' Floor 10 is the last floor read. FloorArea slots are only overwritten, never cleared, so
        ' any row of the array beyond index 9 keeps whatever it held before this call.
        Layer4.FloorArea1001 = ReadDataView4int(rn, "FloorArea1001")
        Layer4.FloorArea1002 = ReadDataView4dbl(rn, "FloorArea1002")
        FloorArea(9, 0) = Layer4.FloorArea1002
        Layer4.FloorArea1003 = ReadDataView4dbl(rn, "FloorArea1003")
        FloorArea(9, 1) = Layer4.FloorArea1003

        ' Roof, Wall, Eaves, RestRoom, Other and Note are text. FloorHeight is the only Double in
        ' this last block.
        Layer4.Roof = ReadDataView4(rn, "Roof")
        Layer4.Wall = ReadDataView4(rn, "Wall")
        Layer4.Eaves = ReadDataView4(rn, "Eaves")
        Layer4.FloorHeight = ReadDataView4dbl(rn, "FloorHeight")
        Layer4.RestRoom = ReadDataView4(rn, "RestRoom")
        Layer4.Other = ReadDataView4(rn, "Other")
        ' After this call, Layer4 and FloorArea describe row rn until the next push. PopTable4
        ' writes Layer4 back to whatever rn it is given, so pass it the same rn if the changes
        ' belong to this row.
        Layer4.Note = ReadDataView4(rn, "Note")

    End Sub

    ''' <summary>
    ''' DBNull becomes "", so callers cannot tell a null cell from an empty string. rn is a position
    ''' in the view's current sort and filter order, not in the underlying table. An rn outside 0 to
    ''' DataView4.Count - 1, or an unknown column name, throws.
    ''' </summary>
    Private Function ReadDataView4(ByVal rn As Integer, ByVal itm As String) As String
        ' DataView4(rn) finds the row by position and (itm) picks the column by name. The lookup
        ' runs twice, once for the null test and once for the read.
        If IsDBNull(DataView4(rn)(itm)) Then
            ReadDataView4 = ""
        Else
            ' A non-string value is converted to text implicitly, which Option Strict Off allows.
            ' A Double such as 12.5 comes out in the current culture's number format.
            ReadDataView4 = DataView4(rn)(itm)
        End If
    End Function


    ''' <summary>
    ''' DBNull gives 0. Otherwise the implicit Object to Integer conversion that Option Strict Off
    ''' allows rounds halves to the nearest even integer, so 2.5 becomes 2 and 3.5 becomes 4. Text
    ''' that is not a number throws.
    ''' </summary>
    Private Function ReadDataView4int(ByVal rn As Integer, ByVal itm As String) As Integer
        ' The value is read only after the null test passes, so a DBNull never reaches the Integer
        ' conversion.
        If IsDBNull(DataView4(rn)(itm)) Then
            ReadDataView4int = 0
        Else
            ' A number outside the Integer range throws OverflowException instead of being
            ' clipped.
            ReadDataView4int = DataView4(rn)(itm)
        End If
    End Function


    ''' <summary>
    ''' DBNull gives 0, so a null area or height reads the same as an entered zero.
    ''' </summary>
    Private Function ReadDataView4dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView4(rn)(itm)) Then
            ReadDataView4dbl = 0
        Else
            ' A text cell such as "12.5" is parsed under the current culture by the implicit
            ' conversion. Text that is not a number throws InvalidCastException.
            ReadDataView4dbl = DataView4(rn)(itm)
        End If
    End Function

    '****************************************************************
    '　室別テーブル　登録処理
    '  PushTable5
    '****************************************************************

    Private Sub PushTable5(ByVal rn As Integer)

        ' HousingID goes through the string reader, so a DBNull cell becomes "" and CLng("")
        ' throws InvalidCastException. Every row pushed here must hold a HousingID.
        Layer5.HousingID = CLng(ReadDataView5(rn, "HousingID"))
        ' Numb and Floor come from form state, not from row rn. Set RidgeNum, FloorNum and
        ' FloorTBL before calling.
        Layer5.Numb = RidgeNum
        ' FloorNum is one-based. FloorNum 3 reads FloorTBL(2), and FloorNum 0 asks for index -1,
        ' which throws.
        Layer5.Floor = FloorTBL(FloorNum - 1)
        ' The Double fields read DBNull as 0, so an empty diameter, distance or height cannot be
        ' told from a real zero afterwards.
        Layer5.Diameter = ReadDataView5dbl(rn, "Diameter")
        ' Like Diameter above, Vdistance, FloorHeight and CeilingHeight keep their fractions.
        ' Apart from HousingID, which CLng rounds if its text holds a fraction, nothing in
        ' PushTable5 rounds a value.
        Layer5.Vdistance = ReadDataView5dbl(rn, "Vdistance")
        Layer5.FloorHeight = ReadDataView5dbl(rn, "FloorHeight")
        Layer5.CeilingHeight = ReadDataView5dbl(rn, "CeilingHeight")
        ' The six use slots are read in matching class, name and area triples; an unused slot
        ' comes back as "", "" and 0.
        Layer5.UseClass1 = ReadDataView5(rn, "UseClass1")
        ' Class and name are plain text. A blank class with a non-zero area in the same slot is
        ' carried over as it stands.
        Layer5.UseName1 = ReadDataView5(rn, "UseName1")
        ' Unused slots read as 0, so a sum of UseArea1 to UseArea6 needs no blank checks. For
        ' example, areas 10.5 and 4 with four empty slots add up to 14.5.
        Layer5.UseArea1 = ReadDataView5dbl(rn, "UseArea1")
        Layer5.UseClass2 = ReadDataView5(rn, "UseClass2")
        Layer5.UseName2 = ReadDataView5(rn, "UseName2")
        Layer5.UseArea2 = ReadDataView5dbl(rn, "UseArea2")
        Layer5.UseClass3 = ReadDataView5(rn, "UseClass3")
        Layer5.UseName3 = ReadDataView5(rn, "UseName3")
        Layer5.UseArea3 = ReadDataView5dbl(rn, "UseArea3")
        Layer5.UseClass4 = ReadDataView5(rn, "UseClass4")
        Layer5.UseName4 = ReadDataView5(rn, "UseName4")
        Layer5.UseArea4 = ReadDataView5dbl(rn, "UseArea4")
        Layer5.UseClass5 = ReadDataView5(rn, "UseClass5")
        Layer5.UseName5 = ReadDataView5(rn, "UseName5")
        Layer5.UseArea5 = ReadDataView5dbl(rn, "UseArea5")
        Layer5.UseClass6 = ReadDataView5(rn, "UseClass6")
        Layer5.UseName6 = ReadDataView5(rn, "UseName6")
        Layer5.UseArea6 = ReadDataView5dbl(rn, "UseArea6")
        ' Other and Note are the last columns read. Unlike PushTable4, nothing here fills a side
        ' array: only Layer5 receives row rn.
        Layer5.Other = ReadDataView5(rn, "Other")
        Layer5.Note = ReadDataView5(rn, "Note")

    End Sub

    ''' <summary>
    ''' Same null rule as ReadDataView4, applied to DataView5: DBNull becomes "", and a bad rn or
    ''' column name throws.
    ''' </summary>
    Private Function ReadDataView5(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView5(rn)(itm)) Then
            ReadDataView5 = ""
        Else
            ' As in ReadDataView4, a non-string cell is converted to text in the current culture's
            ' format.
            ReadDataView5 = DataView5(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Same null rule as ReadDataView4dbl, applied to DataView5.
    ''' </summary>
    Private Function ReadDataView5dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView5(rn)(itm)) Then
            ReadDataView5dbl = 0
        Else
            ' Text cells are parsed under the current culture. Text that is not a number throws
            ' InvalidCastException.
            ReadDataView5dbl = DataView5(rn)(itm)
        End If
    End Function

    '****************************************************************
    '　層別テーブル　再表示処理
    '  PopTable4
    '****************************************************************

    Private Sub PopTable4(ByVal rn As Integer)
        ' Writes Layer4 back into view row rn, the reverse of PushTable4. A cell that was DBNull
        ' when pushed comes back as "" or 0, never as DBNull, so a push and pop round trip does
        ' not keep null cells null.
        DataView4(rn)("UseClass1") = Layer4.UseClass1
        ' Setting a value through a DataRowView opens an edit on the row if none is open. The new
        ' values stay proposed until EndEdit is called on that row or the binding commits it.
        DataView4(rn)("UseName1") = Layer4.UseName1
        DataView4(rn)("UseClass2") = Layer4.UseClass2
        DataView4(rn)("UseName2") = Layer4.UseName2
        DataView4(rn)("UseClass3") = Layer4.UseClass3
        DataView4(rn)("UseName3") = Layer4.UseName3
        DataView4(rn)("UseClass4") = Layer4.UseClass4
        DataView4(rn)("UseName4") = Layer4.UseName4
        DataView4(rn)("UseClass5") = Layer4.UseClass5
        DataView4(rn)("UseName5") = Layer4.UseName5
        ' DataView4(rn) is looked up again for every column. If the view sorts or filters on a
        ' column written here, the row can change position once the edit is committed, so rn can
        ' point at another row after that.
        DataView4(rn)("ConstClass") = Layer4.ConstClass
        DataView4(rn)("Structure1") = Layer4.Structure1
        DataView4(rn)("Structure2") = Layer4.Structure2
        DataView4(rn)("FireResist") = Layer4.FireResist
        ' LayerNumb values go back as the Integers PushTable4 produced. For example, 2.5 stored
        ' before a push returns as 2.
        DataView4(rn)("LayerNumb1") = Layer4.LayerNumb1
        DataView4(rn)("LayerNumb2") = Layer4.LayerNumb2
        DataView4(rn)("LayerNumb3") = Layer4.LayerNumb3
        DataView4(rn)("LayerNumb4") = Layer4.LayerNumb4
        DataView4(rn)("HeightMax") = Layer4.HeightMax
        DataView4(rn)("HeightEavesMax") = Layer4.HeightEavesMax
        DataView4(rn)("EquipmentKind1") = Layer4.EquipmentKind1
        DataView4(rn)("EquipmentKind2") = Layer4.EquipmentKind2
        ' CheckExistence goes back rounded in the same way, while its class and two numbers go
        ' back as the strings read in.
        DataView4(rn)("CheckExistence") = Layer4.CheckExistence
        DataView4(rn)("CheckExistenceClass") = Layer4.CheckExistenceClass
        DataView4(rn)("CheckExistenceNum1") = Layer4.CheckExistenceNum1
        DataView4(rn)("CheckExistenceNum2") = Layer4.CheckExistenceNum2

        ' Only Layer4 is written back. A value changed in the FloorArea array after PushTable4
        ' reaches the row only if it was first copied into the matching Layer4 field, such as
        ' FloorArea0102 for FloorArea(0, 0).
        DataView4(rn)("FloorArea0101") = Layer4.FloorArea0101
        ' Each floor is written in the same order it was read: the xx01 Integer first, then the
        ' xx02 and xx03 Doubles.
        DataView4(rn)("FloorArea0102") = Layer4.FloorArea0102
        DataView4(rn)("FloorArea0103") = Layer4.FloorArea0103
        DataView4(rn)("FloorArea0201") = Layer4.FloorArea0201
        DataView4(rn)("FloorArea0202") = Layer4.FloorArea0202
        DataView4(rn)("FloorArea0203") = Layer4.FloorArea0203
        DataView4(rn)("FloorArea0301") = Layer4.FloorArea0301
        DataView4(rn)("FloorArea0302") = Layer4.FloorArea0302
        DataView4(rn)("FloorArea0303") = Layer4.FloorArea0303
        DataView4(rn)("FloorArea0401") = Layer4.FloorArea0401
        DataView4(rn)("FloorArea0402") = Layer4.FloorArea0402
        DataView4(rn)("FloorArea0403") = Layer4.FloorArea0403
        DataView4(rn)("FloorArea0501") = Layer4.FloorArea0501
        DataView4(rn)("FloorArea0502") = Layer4.FloorArea0502
        DataView4(rn)("FloorArea0503") = Layer4.FloorArea0503
        DataView4(rn)("FloorArea0601") = Layer4.FloorArea0601
        DataView4(rn)("FloorArea0602") = Layer4.FloorArea0602
        DataView4(rn)("FloorArea0603") = Layer4.FloorArea0603
        DataView4(rn)("FloorArea0701") = Layer4.FloorArea0701
        DataView4(rn)("FloorArea0702") = Layer4.FloorArea0702
        DataView4(rn)("FloorArea0703") = Layer4.FloorArea0703
        DataView4(rn)("FloorArea0801") = Layer4.FloorArea0801
        DataView4(rn)("FloorArea0802") = Layer4.FloorArea0802
        DataView4(rn)("FloorArea0803") = Layer4.FloorArea0803
        DataView4(rn)("FloorArea0901") = Layer4.FloorArea0901
        DataView4(rn)("FloorArea0902") = Layer4.FloorArea0902
        DataView4(rn)("FloorArea0903") = Layer4.FloorArea0903
        DataView4(rn)("FloorArea1001") = Layer4.FloorArea1001
        DataView4(rn)("FloorArea1002") = Layer4.FloorArea1002
        DataView4(rn)("FloorArea1003") = Layer4.FloorArea1003

        ' Roof, Wall and Eaves are written back as text. Any that were null before the push now
        ' hold "".
        DataView4(rn)("Roof") = Layer4.Roof
        DataView4(rn)("Wall") = Layer4.Wall
        DataView4(rn)("Eaves") = Layer4.Eaves
        ' FloorHeight is the Double read by PushTable4. Any value held in the Integer fields above
        ' goes back as the rounded figure, not the one first stored.
        DataView4(rn)("FloorHeight") = Layer4.FloorHeight
        DataView4(rn)("RestRoom") = Layer4.RestRoom
        DataView4(rn)("Other") = Layer4.Other
        ' Only the columns PushTable4 reads are written. Any other column in row rn keeps its
        ' value.
        DataView4(rn)("Note") = Layer4.Note
    End Sub
End Class
