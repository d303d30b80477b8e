Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        ' 
        'Panel20
        ' 
        Me.Panel20.Controls.Add(Me.Label166)
        Me.Panel20.Controls.Add(Me.Label165)
        Me.Panel20.Controls.Add(Me.Label164)
        Me.Panel20.Controls.Add(Me.Label163)
        Me.Panel20.Controls.Add(Me.Label162)
        Me.Panel20.Controls.Add(Me.Label161)
        Me.Panel20.Controls.Add(Me.Label160)
        Me.Panel20.Controls.Add(Me.Label159)
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Controls.Add(Me.Label2000_2idx)
        Me.Panel20.Controls.Add(Me.Label2000_1idx)
        Me.Panel20.Controls.Add(Me.Label2000idx)
        Me.Panel20.Controls.Add(Me.TextBox2170)
        Me.Panel20.Controls.Add(Me.Label123)
        Me.Panel20.Controls.Add(Me.Label124)
        Me.Panel20.Controls.Add(Me.Mask2166)
        Me.Panel20.Controls.Add(Me.TextBox2169)
        Me.Panel20.Controls.Add(Me.TextBox2165)
        Me.Panel20.Controls.Add(Me.TextBox2161)
        Me.Panel20.Controls.Add(Me.ComboBox2163)
        Me.Panel20.Controls.Add(Me.ComboBox2159)
        Me.Panel20.Controls.Add(Me.ComboBox2162)
        Me.Panel20.Controls.Add(Me.ComboBox2158)
        Me.Panel20.Controls.Add(Me.ComboBox2167)
        Me.Panel20.Controls.Add(Me.TextBox2168)
        Me.Panel20.Controls.Add(Me.Label125)
        Me.Panel20.Controls.Add(Me.TextBox2164)
        Me.Panel20.Controls.Add(Me.Label126)
        Me.Panel20.Controls.Add(Me.Label127)
        Me.Panel20.Controls.Add(Me.Label128)
        Me.Panel20.Controls.Add(Me.TextBox2160)
        Me.Panel20.Controls.Add(Me.Label129)
        Me.Panel20.Controls.Add(Me.Label130)
        Me.Panel20.Controls.Add(Me.Button2314)
        Me.Panel20.Controls.Add(Me.PictureBox10)
        Me.Panel20.Controls.Add(Me.Label131)
        Me.Panel20.Controls.Add(Me.Label132)
        Me.Panel20.Controls.Add(Me.Label133)
        Me.Panel20.Controls.Add(Me.Label134)
        Me.Panel20.Controls.Add(Me.Label135)
        Me.Panel20.Controls.Add(Me.Label136)
        Me.Panel20.Controls.Add(Me.TextBox2157)
        Me.Panel20.Controls.Add(Me.Label95)
        Me.Panel20.Controls.Add(Me.Label96)
        Me.Panel20.Controls.Add(Me.Mask2153)
        Me.Panel20.Controls.Add(Me.TextBox2156)
        Me.Panel20.Controls.Add(Me.TextBox2152)
        Me.Panel20.Controls.Add(Me.TextBox2148)
        Me.Panel20.Controls.Add(Me.ComboBox2150)
        Me.Panel20.Controls.Add(Me.ComboBox2146)
        Me.Panel20.Controls.Add(Me.ComboBox2149)
        Me.Panel20.Controls.Add(Me.ComboBox2145)
        Me.Panel20.Controls.Add(Me.ComboBox2154)
        Me.Panel20.Controls.Add(Me.TextBox2155)
        Me.Panel20.Controls.Add(Me.Label97)
        Me.Panel20.Controls.Add(Me.TextBox2151)
        Me.Panel20.Controls.Add(Me.Label98)
        Me.Panel20.Controls.Add(Me.Label99)
        Me.Panel20.Controls.Add(Me.Label100)
        Me.Panel20.Controls.Add(Me.TextBox2147)
        Me.Panel20.Controls.Add(Me.Label115)
        Me.Panel20.Controls.Add(Me.Label116)
        Me.Panel20.Controls.Add(Me.Button2313)
        Me.Panel20.Controls.Add(Me.PictureBox9)
        Me.Panel20.Controls.Add(Me.Label117)
        Me.Panel20.Controls.Add(Me.Label118)
        Me.Panel20.Controls.Add(Me.Label119)
        Me.Panel20.Controls.Add(Me.Label120)
        Me.Panel20.Controls.Add(Me.Label121)
        Me.Panel20.Controls.Add(Me.Label122)
        Me.Panel20.Controls.Add(Me.TextBox2144)
        Me.Panel20.Controls.Add(Me.Label81)
        Me.Panel20.Controls.Add(Me.Label82)
        Me.Panel20.Controls.Add(Me.Mask2140)
        Me.Panel20.Controls.Add(Me.TextBox2143)
        Me.Panel20.Controls.Add(Me.TextBox2139)
        Me.Panel20.Controls.Add(Me.TextBox2135)
        Me.Panel20.Controls.Add(Me.ComboBox2137)
        Me.Panel20.Controls.Add(Me.ComboBox2133)
        Me.Panel20.Controls.Add(Me.ComboBox2136)
        Me.Panel20.Controls.Add(Me.ComboBox2132)
        Me.Panel20.Controls.Add(Me.ComboBox2141)
        Me.Panel20.Controls.Add(Me.TextBox2142)
        Me.Panel20.Controls.Add(Me.Label83)
        Me.Panel20.Controls.Add(Me.TextBox2138)
        Me.Panel20.Controls.Add(Me.Label84)
        Me.Panel20.Controls.Add(Me.Label85)
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Controls.Add(Me.TextBox2134)
        Me.Panel20.Controls.Add(Me.Label87)
        Me.Panel20.Controls.Add(Me.Label88)
        Me.Panel20.Controls.Add(Me.Button2312)
        Me.Panel20.Controls.Add(Me.PictureBox8)
        Me.Panel20.Controls.Add(Me.Label89)
        Me.Panel20.Controls.Add(Me.Label90)
        Me.Panel20.Controls.Add(Me.Label91)
        Me.Panel20.Controls.Add(Me.Label92)
        Me.Panel20.Controls.Add(Me.Label93)
        Me.Panel20.Controls.Add(Me.Label94)
        Me.Panel20.Controls.Add(Me.TextBox2131)
        Me.Panel20.Controls.Add(Me.Label80)
        Me.Panel20.Controls.Add(Me.Label79)
        Me.Panel20.Controls.Add(Me.Button2310)
        Me.Panel20.Controls.Add(Me.Label71)
        Me.Panel20.Controls.Add(Me.TextBox2118)
        Me.Panel20.Controls.Add(Me.Label72)
        Me.Panel20.Controls.Add(Me.Label73)
        Me.Panel20.Controls.Add(Me.Mask2113)
        Me.Panel20.Controls.Add(Me.TextBox2116)
        Me.Panel20.Controls.Add(Me.ComboBox2114)
        Me.Panel20.Controls.Add(Me.PictureBox7)
        Me.Panel20.Controls.Add(Me.TextBox2115)
        Me.Panel20.Controls.Add(Me.TextBox2112)
        Me.Panel20.Controls.Add(Me.TextBox2111)
        Me.Panel20.Controls.Add(Me.Label74)
        Me.Panel20.Controls.Add(Me.Label75)
        Me.Panel20.Controls.Add(Me.Label76)
        Me.Panel20.Controls.Add(Me.Label77)
        Me.Panel20.Controls.Add(Me.Label78)
        Me.Panel20.Controls.Add(Me.TextBox2117)
        Me.Panel20.Controls.Add(Me.Button2309)
        Me.Panel20.Controls.Add(Me.Label63)
        Me.Panel20.Controls.Add(Me.TextBox2110)
        Me.Panel20.Controls.Add(Me.Label64)
        Me.Panel20.Controls.Add(Me.Label65)
        Me.Panel20.Controls.Add(Me.Mask2105)
        Me.Panel20.Controls.Add(Me.TextBox2108)
        Me.Panel20.Controls.Add(Me.ComboBox2106)
        Me.Panel20.Controls.Add(Me.PictureBox6)
        Me.Panel20.Controls.Add(Me.TextBox2107)
        Me.Panel20.Controls.Add(Me.TextBox2104)
        Me.Panel20.Controls.Add(Me.TextBox2103)
        Me.Panel20.Controls.Add(Me.Label66)
        Me.Panel20.Controls.Add(Me.Label67)
        Me.Panel20.Controls.Add(Me.Label68)
        Me.Panel20.Controls.Add(Me.Label69)
        Me.Panel20.Controls.Add(Me.Label70)
        Me.Panel20.Controls.Add(Me.TextBox2109)
        Me.Panel20.Controls.Add(Me.Button2308)
        Me.Panel20.Controls.Add(Me.Label55)
        Me.Panel20.Controls.Add(Me.TextBox2102)
        Me.Panel20.Controls.Add(Me.Label56)
        Me.Panel20.Controls.Add(Me.Label57)
        Me.Panel20.Controls.Add(Me.Mask2097)
        Me.Panel20.Controls.Add(Me.TextBox2100)
        Me.Panel20.Controls.Add(Me.ComboBox2098)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Controls.Add(Me.TextBox2099)
        Me.Panel20.Controls.Add(Me.TextBox2096)
        Me.Panel20.Controls.Add(Me.TextBox2095)
        Me.Panel20.Controls.Add(Me.Label58)
        Me.Panel20.Controls.Add(Me.Label59)
        Me.Panel20.Controls.Add(Me.Label60)
        Me.Panel20.Controls.Add(Me.Label61)
        Me.Panel20.Controls.Add(Me.Label62)
        Me.Panel20.Controls.Add(Me.TextBox2101)
        Me.Panel20.Controls.Add(Me.Button2307)
        Me.Panel20.Controls.Add(Me.Button2306)
        Me.Panel20.Controls.Add(Me.Button2305)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.Label53)
        Me.Panel20.Controls.Add(Me.Button2304)
        Me.Panel20.Controls.Add(Me.Label52)
        Me.Panel20.Controls.Add(Me.TextBox2094)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.Label50)
        Me.Panel20.Controls.Add(Me.Mask2066)
        Me.Panel20.Controls.Add(Me.TextBox2068)
        Me.Panel20.Controls.Add(Me.Label35)
        Me.Panel20.Controls.Add(Me.TextBox2064)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.Label37)
        Me.Panel20.Controls.Add(Me.TextBox2061)
        Me.Panel20.Controls.Add(Me.TextBox2060)
        Me.Panel20.Controls.Add(Me.Label38)
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Controls.Add(Me.PictureBox4)
        Me.Panel20.Controls.Add(Me.Label40)
        Me.Panel20.Controls.Add(Me.Label41)
        Me.Panel20.Controls.Add(Me.Label42)
        Me.Panel20.Controls.Add(Me.Label43)
        Me.Panel20.Controls.Add(Me.Label44)
        Me.Panel20.Controls.Add(Me.Label45)
        Me.Panel20.Controls.Add(Me.TextBox2065)
        Me.Panel20.Controls.Add(Me.ComboBox2063)
        Me.Panel20.Controls.Add(Me.ComboBox2059)
        Me.Panel20.Controls.Add(Me.Label46)
        Me.Panel20.Controls.Add(Me.ComboBox2062)
        Me.Panel20.Controls.Add(Me.TextBox2070)
        Me.Panel20.Controls.Add(Me.Label47)
        Me.Panel20.Controls.Add(Me.ComboBox2058)
        Me.Panel20.Controls.Add(Me.TextBox2069)
        Me.Panel20.Controls.Add(Me.ComboBox2067)
        Me.Panel20.Controls.Add(Me.Mask2053)
        Me.Panel20.Controls.Add(Me.TextBox2055)
        Me.Panel20.Controls.Add(Me.Label22)
        Me.Panel20.Controls.Add(Me.TextBox2051)
        Me.Panel20.Controls.Add(Me.Label23)
        Me.Panel20.Controls.Add(Me.Label24)
        Me.Panel20.Controls.Add(Me.TextBox2048)
        Me.Panel20.Controls.Add(Me.TextBox2047)
        Me.Panel20.Controls.Add(Me.Label25)
        Me.Panel20.Controls.Add(Me.Label26)
        Me.Panel20.Controls.Add(Me.PictureBox3)
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.Label28)
        Me.Panel20.Controls.Add(Me.Label29)
        Me.Panel20.Controls.Add(Me.Label30)
        Me.Panel20.Controls.Add(Me.Label31)
        Me.Panel20.Controls.Add(Me.Label32)
        Me.Panel20.Controls.Add(Me.TextBox2052)
        Me.Panel20.Controls.Add(Me.ComboBox2050)
        Me.Panel20.Controls.Add(Me.ComboBox2046)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.ComboBox2049)
        Me.Panel20.Controls.Add(Me.TextBox2057)
        Me.Panel20.Controls.Add(Me.Label34)
        Me.Panel20.Controls.Add(Me.ComboBox2045)
        Me.Panel20.Controls.Add(Me.TextBox2056)
        Me.Panel20.Controls.Add(Me.ComboBox2054)
        Me.Panel20.Controls.Add(Me.Mask2040)
        Me.Panel20.Controls.Add(Me.TextBox2031)
        Me.Panel20.Controls.Add(Me.Label6)
        Me.Panel20.Controls.Add(Me.Mask2175)
        Me.Panel20.Controls.Add(Me.Mask2127)
        Me.Panel20.Controls.Add(Me.Mask2089)
        Me.Panel20.Controls.Add(Me.Mask2027)
        Me.Panel20.Controls.Add(Me.Mask2015)
        Me.Panel20.Controls.Add(Me.Mask2003)
        Me.Panel20.Controls.Add(Me.Edit2001)
        Me.Panel20.Controls.Add(Me.ListBox2231)
        Me.Panel20.Controls.Add(Me.ListBox2241)
        Me.Panel20.Controls.Add(Me.ListBox2211)
        Me.Panel20.Controls.Add(Me.ListBox2201)
        Me.Panel20.Controls.Add(Me.Button2316)
        Me.Panel20.Controls.Add(Me.TextBox2178)
        Me.Panel20.Controls.Add(Me.TextBox2174)
        Me.Panel20.Controls.Add(Me.TextBox2130)
        Me.Panel20.Controls.Add(Me.TextBox2126)
        Me.Panel20.Controls.Add(Me.TextBox2122)
        Me.Panel20.Controls.Add(Me.TextBox2092)
        Me.Panel20.Controls.Add(Me.TextBox2030)
        Me.Panel20.Controls.Add(Me.TextBox2026)
        Me.Panel20.Controls.Add(Me.TextBox2022)
        Me.Panel20.Controls.Add(Me.TextBox2018)
        Me.Panel20.Controls.Add(Me.TextBox2014)
        Me.Panel20.Controls.Add(Me.TextBox2010)
        Me.Panel20.Controls.Add(Me.TextBox2006)
        Me.Panel20.Controls.Add(Me.ComboBox2172)
        Me.Panel20.Controls.Add(Me.ComboBox2124)
        Me.Panel20.Controls.Add(Me.ComboBox2024)
        Me.Panel20.Controls.Add(Me.ComboBox2012)
        Me.Panel20.Controls.Add(Me.ComboBox2120)
        Me.Panel20.Controls.Add(Me.ComboBox2020)
        Me.Panel20.Controls.Add(Me.ComboBox2008)
        Me.Panel20.Controls.Add(Me.ComboBox2123)
        Me.Panel20.Controls.Add(Me.ComboBox2023)
        Me.Panel20.Controls.Add(Me.ComboBox2011)
        Me.Panel20.Controls.Add(Me.ComboBox2119)
        Me.Panel20.Controls.Add(Me.ComboBox2019)
        Me.Panel20.Controls.Add(Me.ComboBox2007)
        Me.Panel20.Controls.Add(Me.ComboBox2176)
        Me.Panel20.Controls.Add(Me.ComboBox2128)
        Me.Panel20.Controls.Add(Me.ComboBox2090)
        Me.Panel20.Controls.Add(Me.ComboBox2028)
        Me.Panel20.Controls.Add(Me.ComboBox2016)
        Me.Panel20.Controls.Add(Me.ComboBox2004)
        Me.Panel20.Controls.Add(Me.PictureBox208)
        Me.Panel20.Controls.Add(Me.TextBox2179)
        Me.Panel20.Controls.Add(Me.Label269)
        Me.Panel20.Controls.Add(Me.Label264)
        Me.Panel20.Controls.Add(Me.TextBox2177)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.TextBox2173)
        Me.Panel20.Controls.Add(Me.Label263)
        Me.Panel20.Controls.Add(Me.TextBox2171)
        Me.Panel20.Controls.Add(Me.Button2315)
        Me.Panel20.Controls.Add(Me.PictureBox207)
        Me.Panel20.Controls.Add(Me.Label262)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.Label261)
        Me.Panel20.Controls.Add(Me.Label260)
        Me.Panel20.Controls.Add(Me.TextBox2129)
        Me.Panel20.Controls.Add(Me.Label256)
        Me.Panel20.Controls.Add(Me.TextBox2125)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Controls.Add(Me.Label253)
        Me.Panel20.Controls.Add(Me.Label250)
        Me.Panel20.Controls.Add(Me.TextBox2121)
        Me.Panel20.Controls.Add(Me.Label248)
        Me.Panel20.Controls.Add(Me.Label247)
        Me.Panel20.Controls.Add(Me.Button2311)
        Me.Panel20.Controls.Add(Me.PictureBox206)
        Me.Panel20.Controls.Add(Me.Label252)
        Me.Panel20.Controls.Add(Me.Label259)
        Me.Panel20.Controls.Add(Me.Label258)
        Me.Panel20.Controls.Add(Me.Label257)
        Me.Panel20.Controls.Add(Me.Label251)
        Me.Panel20.Controls.Add(Me.Label246)
        Me.Panel20.Controls.Add(Me.Label245)
        Me.Panel20.Controls.Add(Me.PictureBox205)
        Me.Panel20.Controls.Add(Me.TextBox2091)
        Me.Panel20.Controls.Add(Me.TextBox2088)
        Me.Panel20.Controls.Add(Me.TextBox2087)
        Me.Panel20.Controls.Add(Me.Label244)
        Me.Panel20.Controls.Add(Me.Label243)
        Me.Panel20.Controls.Add(Me.Label242)
        Me.Panel20.Controls.Add(Me.Label241)
        Me.Panel20.Controls.Add(Me.Label240)
        Me.Panel20.Controls.Add(Me.Label239)
        Me.Panel20.Controls.Add(Me.TextBox2029)
        Me.Panel20.Controls.Add(Me.Label235)
        Me.Panel20.Controls.Add(Me.TextBox2025)
        Me.Panel20.Controls.Add(Me.Label233)
        Me.Panel20.Controls.Add(Me.Label232)
        Me.Panel20.Controls.Add(Me.Label229)
        Me.Panel20.Controls.Add(Me.TextBox2021)
        Me.Panel20.Controls.Add(Me.Label227)
        Me.Panel20.Controls.Add(Me.Label226)
        Me.Panel20.Controls.Add(Me.Button2303)
        Me.Panel20.Controls.Add(Me.PictureBox204)
        Me.Panel20.Controls.Add(Me.Label231)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.Label230)
        Me.Panel20.Controls.Add(Me.Label225)
        Me.Panel20.Controls.Add(Me.Label224)
        Me.Panel20.Controls.Add(Me.TextBox2017)
        Me.Panel20.Controls.Add(Me.Label220)
        Me.Panel20.Controls.Add(Me.TextBox2013)
        Me.Panel20.Controls.Add(Me.Label218)
        Me.Panel20.Controls.Add(Me.Label217)
        Me.Panel20.Controls.Add(Me.Label214)
        Me.Panel20.Controls.Add(Me.TextBox2009)
        Me.Panel20.Controls.Add(Me.Label212)
        Me.Panel20.Controls.Add(Me.Label211)
        Me.Panel20.Controls.Add(Me.Button2302)
        Me.Panel20.Controls.Add(Me.PictureBox203)
        Me.Panel20.Controls.Add(Me.Label216)
        Me.Panel20.Controls.Add(Me.Label223)
        Me.Panel20.Controls.Add(Me.Label222)
        Me.Panel20.Controls.Add(Me.Label221)
        Me.Panel20.Controls.Add(Me.Label215)
        Me.Panel20.Controls.Add(Me.Label210)
        Me.Panel20.Controls.Add(Me.Label209)
        Me.Panel20.Controls.Add(Me.PictureBox202)
        Me.Panel20.Controls.Add(Me.TextBox2005)
        Me.Panel20.Controls.Add(Me.TextBox2002)
        Me.Panel20.Controls.Add(Me.Button2301)
        Me.Panel20.Controls.Add(Me.Label208)
        Me.Panel20.Controls.Add(Me.Label207)
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.Label205)
        Me.Panel20.Controls.Add(Me.Label204)
        Me.Panel20.Controls.Add(Me.PictureBox201)
        Me.Panel20.Controls.Add(Me.Label203)
        Me.Panel20.Controls.Add(Me.Label202)
        Me.Panel20.Controls.Add(Me.Label1201)
        Me.Panel20.Controls.Add(Me.Mask1)
        Me.Panel20.Controls.Add(Me.TextBox2042)
        Me.Panel20.Controls.Add(Me.Label8)
        Me.Panel20.Controls.Add(Me.TextBox2038)
        Me.Panel20.Controls.Add(Me.Label9)
        Me.Panel20.Controls.Add(Me.Label10)
        Me.Panel20.Controls.Add(Me.TextBox2035)
        Me.Panel20.Controls.Add(Me.TextBox2034)
        Me.Panel20.Controls.Add(Me.Label11)
        Me.Panel20.Controls.Add(Me.Label12)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Controls.Add(Me.PictureBox2)
        Me.Panel20.Controls.Add(Me.Label14)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Controls.Add(Me.Label16)
        Me.Panel20.Controls.Add(Me.Label17)
        Me.Panel20.Controls.Add(Me.Label18)
        Me.Panel20.Controls.Add(Me.Label19)
        Me.Panel20.Controls.Add(Me.TextBox2039)
        Me.Panel20.Controls.Add(Me.ComboBox2037)
        Me.Panel20.Controls.Add(Me.ComboBox2033)
        Me.Panel20.Controls.Add(Me.Label20)
        Me.Panel20.Controls.Add(Me.ComboBox2036)
        Me.Panel20.Controls.Add(Me.TextBox2044)
        Me.Panel20.Controls.Add(Me.Label21)
        Me.Panel20.Controls.Add(Me.ComboBox2032)
        Me.Panel20.Controls.Add(Me.TextBox2043)
        Me.Panel20.Controls.Add(Me.ComboBox2041)
        Me.Panel20.Controls.Add(Me.Mask2)
        Me.Panel20.Controls.Add(Me.Label48)
        Me.Panel20.Controls.Add(Me.TextBox2093)
        Me.Panel20.Controls.Add(Me.Label49)
        Me.Panel20.Controls.Add(Me.Label168)
        Me.Panel20.Controls.Add(Me.Label169)
        Me.Panel20.Controls.Add(Me.TextBox2073)
        Me.Panel20.Controls.Add(Me.Label170)
        Me.Panel20.Controls.Add(Me.Label158)
        Me.Panel20.Controls.Add(Me.TextBox2075)
        Me.Panel20.Controls.Add(Me.Label171)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        ' 
        'LabelKozo4
        ' 
        Me.LabelKozo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8sw"))
        Me.LabelKozo4.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelKozo4.Location = New System.Drawing.Point(24, 1568)
        Me.LabelKozo4.Name = "LabelKozo4"
        Me.LabelKozo4.Size = New System.Drawing.Size(16, 16)
        Me.LabelKozo4.TabIndex = 0
        Me.LabelKozo4.Text = "Label187"
        Me.DataView2.Table = Me.dsShinseikun.Table2
        ' 
        'LabelKozo3
        ' 
        Me.LabelKozo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer7sw"))
        Me.LabelKozo3.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelKozo3.Location = New System.Drawing.Point(24, 1424)
        Me.LabelKozo3.Name = "LabelKozo3"
        Me.LabelKozo3.Size = New System.Drawing.Size(16, 16)
        Me.LabelKozo3.TabIndex = 0
        Me.LabelKozo3.Text = "Label187"
        ' 
        'LabelKozo2
        ' 
        Me.LabelKozo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer6sw"))
        Me.LabelKozo2.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelKozo2.Location = New System.Drawing.Point(24, 1368)
        Me.LabelKozo2.Name = "LabelKozo2"
        Me.LabelKozo2.Size = New System.Drawing.Size(16, 16)
        Me.LabelKozo2.TabIndex = 0
        Me.LabelKozo2.Text = "Label187"
        ' 
        'LabelKozo1
        ' 
        Me.LabelKozo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer5sw"))
        Me.LabelKozo1.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelKozo1.Location = New System.Drawing.Point(24, 1312)
        Me.LabelKozo1.Name = "LabelKozo1"
        Me.LabelKozo1.Size = New System.Drawing.Size(16, 16)
        Me.LabelKozo1.TabIndex = 0
        Me.LabelKozo1.Text = "Label187"
        ' 
        'TextBox2086
        ' 
        Me.TextBox2086.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2086.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8Quolification3"))
        Me.TextBox2086.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2086.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2086.Location = New System.Drawing.Point(288, 1688)
        Me.TextBox2086.MaxLength = 10
        Me.TextBox2086.Name = "TextBox2086"
        Me.TextBox2086.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2086.TabIndex = 2086
        Me.TextBox2086.Text = ""
        ' 
        'Label178
        ' 
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.Location = New System.Drawing.Point(56, 1668)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(64, 20)
        Me.Label178.TabIndex = 0
        Me.Label178.Text = "【ｲ. 氏名】"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'Label179
        ' 
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.Location = New System.Drawing.Point(56, 1688)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(240, 20)
        Me.Label179.TabIndex = 0
        Me.Label179.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'TextBox2085
        ' 
        Me.TextBox2085.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2085.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8Name3"))
        Me.TextBox2085.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2085.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2085.Location = New System.Drawing.Point(208, 1668)
        Me.TextBox2085.MaxLength = 32
        Me.TextBox2085.Name = "TextBox2085"
        Me.TextBox2085.Size = New System.Drawing.Size(320, 20)
        Me.TextBox2085.TabIndex = 2085
        Me.TextBox2085.Text = ""
        ' 
        'Label180
        ' 
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(368, 1688)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(16, 20)
        Me.Label180.TabIndex = 0
        Me.Label180.Text = "号"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'TextBox2084
        ' 
        Me.TextBox2084.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2084.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8Quolification2"))
        Me.TextBox2084.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2084.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2084.Location = New System.Drawing.Point(288, 1648)
        Me.TextBox2084.MaxLength = 10
        Me.TextBox2084.Name = "TextBox2084"
        Me.TextBox2084.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2084.TabIndex = 2084
        Me.TextBox2084.Text = ""
        ' 
        'Label181
        ' 
        Me.Label181.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(56, 1628)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(64, 20)
        Me.Label181.TabIndex = 0
        Me.Label181.Text = "【ｲ. 氏名】"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'Label182
        ' 
        Me.Label182.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.Location = New System.Drawing.Point(56, 1648)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(240, 20)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'TextBox2083
        ' 
        Me.TextBox2083.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2083.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8Name2"))
        Me.TextBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2083.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2083.Location = New System.Drawing.Point(208, 1628)
        Me.TextBox2083.MaxLength = 32
        Me.TextBox2083.Name = "TextBox2083"
        Me.TextBox2083.Size = New System.Drawing.Size(320, 20)
        Me.TextBox2083.TabIndex = 2083
        Me.TextBox2083.Text = ""
        ' 
        'Label183
        ' 
        Me.Label183.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(368, 1648)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(16, 20)
        Me.Label183.TabIndex = 0
        Me.Label183.Text = "号"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'TextBox2082
        ' 
        Me.TextBox2082.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2082.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8Quolification1"))
        Me.TextBox2082.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2082.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2082.Location = New System.Drawing.Point(288, 1608)
        Me.TextBox2082.MaxLength = 10
        Me.TextBox2082.Name = "TextBox2082"
        Me.TextBox2082.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2082.TabIndex = 2082
        Me.TextBox2082.Text = ""
        ' 
        'Label184
        ' 
        Me.Label184.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.Location = New System.Drawing.Point(56, 1588)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(64, 20)
        Me.Label184.TabIndex = 0
        Me.Label184.Text = "【ｲ. 氏名】"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'Label185
        ' 
        Me.Label185.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.Location = New System.Drawing.Point(56, 1608)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(240, 20)
        Me.Label185.TabIndex = 0
        Me.Label185.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'TextBox2081
        ' 
        Me.TextBox2081.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2081.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer8Name1"))
        Me.TextBox2081.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub
#End Region

End Class 'AppliForm01
