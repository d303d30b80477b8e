Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '**********************************************************
    '**********************************************************
    '* 以下は、Windows フォーム デザイナで必要です。
    '* Windows フォーム デザイナを使用して変更可能です。  
    '* コード エディタを使って変更しないでください。
    '**********************************************************
    '**********************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureHeight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureKind", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureKind1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureKindName", System.Data.OleDb.OleDbType.VarWChar, 44, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureKindName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureKindName1", System.Data.OleDb.OleDbType.VarWChar, 44, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureKindName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNumber", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNumber1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureOther", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureOther1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureStructure", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureStructure", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureStructure1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureStructure", System.Data.DataRowVersion.Original, Nothing))
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 1816)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Label856)
        Me.Panel20.Controls.Add(Me.MonthCalendar2001)
        Me.Panel20.Controls.Add(Me.ListBox2261)
        Me.Panel20.Controls.Add(Me.ListBox2271)
        Me.Panel20.Controls.Add(Me.Label2088)
        Me.Panel20.Controls.Add(Me.Button2315)
        Me.Panel20.Controls.Add(Me.Button2313)
        Me.Panel20.Controls.Add(Me.Label63)
        Me.Panel20.Controls.Add(Me.Label64)
        Me.Panel20.Controls.Add(Me.Button2312)
        Me.Panel20.Controls.Add(Me.Button2311)
        Me.Panel20.Controls.Add(Me.TextBox2108)
        Me.Panel20.Controls.Add(Me.TextBox2107)
        Me.Panel20.Controls.Add(Me.TextBox2106)
        Me.Panel20.Controls.Add(Me.TextBox2103)
        Me.Panel20.Controls.Add(Me.TextBox2102)
        Me.Panel20.Controls.Add(Me.TextBox2101)
        Me.Panel20.Controls.Add(Me.TextBox2099)
        Me.Panel20.Controls.Add(Me.TextBox2098)
        Me.Panel20.Controls.Add(Me.TextBox2097)
        Me.Panel20.Controls.Add(Me.TextBox2096)
        Me.Panel20.Controls.Add(Me.TextBox2095)
        Me.Panel20.Controls.Add(Me.TextBox2094)
        Me.Panel20.Controls.Add(Me.TextBox2109)
        Me.Panel20.Controls.Add(Me.TextBox2104)
        Me.Panel20.Controls.Add(Me.TextBox2110)
        Me.Panel20.Controls.Add(Me.Label65)
        Me.Panel20.Controls.Add(Me.Label66)
        Me.Panel20.Controls.Add(Me.Label67)
        Me.Panel20.Controls.Add(Me.PictureBox6)
        Me.Panel20.Controls.Add(Me.Label68)
        Me.Panel20.Controls.Add(Me.Label69)
        Me.Panel20.Controls.Add(Me.ComboBox2105)
        Me.Panel20.Controls.Add(Me.ComboBox2100)
        Me.Panel20.Controls.Add(Me.Button2316)
        Me.Panel20.Controls.Add(Me.Button2314)
        Me.Panel20.Controls.Add(Me.Label70)
        Me.Panel20.Controls.Add(Me.Label71)
        Me.Panel20.Controls.Add(Me.Label72)
        Me.Panel20.Controls.Add(Me.Label73)
        Me.Panel20.Controls.Add(Me.Label74)
        Me.Panel20.Controls.Add(Me.Label75)
        Me.Panel20.Controls.Add(Me.Label76)
        Me.Panel20.Controls.Add(Me.Label77)
        Me.Panel20.Controls.Add(Me.Label78)
        Me.Panel20.Controls.Add(Me.Label79)
        Me.Panel20.Controls.Add(Me.Label80)
        Me.Panel20.Controls.Add(Me.PictureBox7)
        Me.Panel20.Controls.Add(Me.Label81)
        Me.Panel20.Controls.Add(Me.Label82)
        Me.Panel20.Controls.Add(Me.Label83)
        Me.Panel20.Controls.Add(Me.Label84)
        Me.Panel20.Controls.Add(Me.PictureBox8)
        Me.Panel20.Controls.Add(Me.Label85)
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Controls.Add(Me.Label87)
        Me.Panel20.Controls.Add(Me.Label88)
        Me.Panel20.Controls.Add(Me.PictureBox9)
        Me.Panel20.Controls.Add(Me.Label89)
        Me.Panel20.Controls.Add(Me.PictureBox10)
        Me.Panel20.Controls.Add(Me.Number2086)
        Me.Panel20.Controls.Add(Me.ComboBox2083)
        Me.Panel20.Controls.Add(Me.TextBox2092)
        Me.Panel20.Controls.Add(Me.Label1)
        Me.Panel20.Controls.Add(Me.CheckBox2091)
        Me.Panel20.Controls.Add(Me.CheckBox2090)
        Me.Panel20.Controls.Add(Me.CheckBox2089)
        Me.Panel20.Controls.Add(Me.CheckBox2088)
        Me.Panel20.Controls.Add(Me.Label2)
        Me.Panel20.Controls.Add(Me.TextBox2087)
        Me.Panel20.Controls.Add(Me.Label5)
        Me.Panel20.Controls.Add(Me.Label50)
        Me.Panel20.Controls.Add(Me.TextBox2084)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.ComboBox2085)
        Me.Panel20.Controls.Add(Me.Label52)
        Me.Panel20.Controls.Add(Me.Label55)
        Me.Panel20.Controls.Add(Me.TextBox2082)
        Me.Panel20.Controls.Add(Me.Button2310)
        Me.Panel20.Controls.Add(Me.ComboBox2081)
        Me.Panel20.Controls.Add(Me.TextBox2093)
        Me.Panel20.Controls.Add(Me.TextBox2080)
        Me.Panel20.Controls.Add(Me.Button2309)
        Me.Panel20.Controls.Add(Me.Label56)
        Me.Panel20.Controls.Add(Me.Label57)
        Me.Panel20.Controls.Add(Me.Label58)
        Me.Panel20.Controls.Add(Me.Label59)
        Me.Panel20.Controls.Add(Me.ComboBox2079)
        Me.Panel20.Controls.Add(Me.Label60)
        Me.Panel20.Controls.Add(Me.Label61)
        Me.Panel20.Controls.Add(Me.Label62)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Controls.Add(Me.Label2000_1idx)
        Me.Panel20.Controls.Add(Me.Label2000idx)
        Me.Panel20.Controls.Add(Me.Button2306)
        Me.Panel20.Controls.Add(Me.Button2305)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.Label53)
        Me.Panel20.Controls.Add(Me.Button2304)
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
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Controls.Add(Me.Label6)
        Me.Panel20.Controls.Add(Me.Mask2075)
        Me.Panel20.Controls.Add(Me.Mask2027)
        Me.Panel20.Controls.Add(Me.Mask2015)
        Me.Panel20.Controls.Add(Me.Mask2003)
        Me.Panel20.Controls.Add(Me.Edit2001)
        Me.Panel20.Controls.Add(Me.ListBox2241)
        Me.Panel20.Controls.Add(Me.ListBox2211)
        Me.Panel20.Controls.Add(Me.ListBox2201)
        Me.Panel20.Controls.Add(Me.Button2308)
        Me.Panel20.Controls.Add(Me.TextBox2078)
        Me.Panel20.Controls.Add(Me.TextBox2074)
        Me.Panel20.Controls.Add(Me.TextBox2030)
        Me.Panel20.Controls.Add(Me.TextBox2026)
        Me.Panel20.Controls.Add(Me.TextBox2022)
        Me.Panel20.Controls.Add(Me.TextBox2018)
        Me.Panel20.Controls.Add(Me.TextBox2014)
        Me.Panel20.Controls.Add(Me.TextBox2010)
        Me.Panel20.Controls.Add(Me.TextBox2006)
        Me.Panel20.Controls.Add(Me.ComboBox2072)
        Me.Panel20.Controls.Add(Me.ComboBox2024)
        Me.Panel20.Controls.Add(Me.ComboBox2012)
        Me.Panel20.Controls.Add(Me.ComboBox2020)
        Me.Panel20.Controls.Add(Me.ComboBox2008)
        Me.Panel20.Controls.Add(Me.ComboBox2023)
        Me.Panel20.Controls.Add(Me.ComboBox2011)
        Me.Panel20.Controls.Add(Me.ComboBox2019)
        Me.Panel20.Controls.Add(Me.ComboBox2007)
        Me.Panel20.Controls.Add(Me.ComboBox2076)
        Me.Panel20.Controls.Add(Me.ComboBox2028)
        Me.Panel20.Controls.Add(Me.ComboBox2016)
        Me.Panel20.Controls.Add(Me.ComboBox2004)
        Me.Panel20.Controls.Add(Me.Label264)
        Me.Panel20.Controls.Add(Me.TextBox2077)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.TextBox2073)
        Me.Panel20.Controls.Add(Me.Label263)
        Me.Panel20.Controls.Add(Me.TextBox2071)
        Me.Panel20.Controls.Add(Me.Button2307)
        Me.Panel20.Controls.Add(Me.PictureBox207)
        Me.Panel20.Controls.Add(Me.Label262)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.Label261)
        Me.Panel20.Controls.Add(Me.Label260)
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
        Me.Panel20.Controls.Add(Me.Label1201)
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
        Me.Panel20.Controls.Add(Me.PictureBox11)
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
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'Label856
        '
        Me.Label856.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label856.Location = New System.Drawing.Point(272, 1436)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(16, 20)
        Me.Label856.TabIndex = 0
        Me.Label856.Text = "ｍ"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar2001
        '
        Me.MonthCalendar2001.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2001.Location = New System.Drawing.Point(-136, 1464)
        Me.MonthCalendar2001.Name = "MonthCalendar2001"
        Me.MonthCalendar2001.ScrollChange = 1
        Me.MonthCalendar2001.TabIndex = 0
        Me.MonthCalendar2001.TabStop = False
        Me.MonthCalendar2001.Visible = False
        '
        'ListBox2261
        '
        Me.ListBox2261.ContextMenu = Me.ContextMenu2
        Me.ListBox2261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2261.Location = New System.Drawing.Point(640, 1316)
        Me.ListBox2261.Name = "ListBox2261"
        Me.ListBox2261.Size = New System.Drawing.Size(264, 121)
        Me.ListBox2261.TabIndex = 0
        Me.ListBox2261.TabStop = False
        Me.ListBox2261.Visible = False
        '
        'ListBox2271
        '
        Me.ListBox2271.ContextMenu = Me.ContextMenu2
        Me.ListBox2271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2271.DataSource = Me.dsShinsei
        Me.ListBox2271.DisplayMember = "ShareTBL9.Process"
        Me.ListBox2271.Location = New System.Drawing.Point(640, 1572)
        Me.ListBox2271.Name = "ListBox2271"
        Me.ListBox2271.Size = New System.Drawing.Size(264, 121)
        Me.ListBox2271.TabIndex = 0
        Me.ListBox2271.TabStop = False
        Me.ListBox2271.Visible = False
        '
        'Label2088
        '
        Me.Label2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "StructureConst1"))
        Me.Label2088.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2088.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2088.Location = New System.Drawing.Point(168, 1476)
        Me.Label2088.Name = "Label2088"
        Me.Label2088.Size = New System.Drawing.Size(24, 20)
        Me.Label2088.TabIndex = 0
        Me.Label2088.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataView12_1
        '
        Me.DataView12_1.Table = Me.dsShinseikun._Table12_1
        '
        'Button2315
        '
        Me.Button2315.BackColor = System.Drawing.Color.Silver
        Me.Button2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2315.Location = New System.Drawing.Point(148, 1636)
        Me.Button2315.Name = "Button2315"
        Me.Button2315.Size = New System.Drawing.Size(37, 20)
        Me.Button2315.TabIndex = 2315
        Me.Button2315.TabStop = False
        Me.Button2315.Text = "選択"
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(148, 1616)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(37, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(188, 1636)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(32, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "平成"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(188, 1616)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "平成"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2312
        '
        Me.Button2312.BackColor = System.Drawing.Color.Silver
        Me.Button2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2312.Location = New System.Drawing.Point(208, 1560)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(37, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 1528)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(37, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'TextBox2108
        '
        Me.TextBox2108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "SpecDate02Day"))
        Me.TextBox2108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2108.Location = New System.Drawing.Point(314, 1636)
        Me.TextBox2108.Name = "TextBox2108"
        Me.TextBox2108.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2108.TabIndex = 2108
        Me.TextBox2108.Text = ""
        Me.TextBox2108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2107
        '
        Me.TextBox2107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "SpecDate02Month"))
        Me.TextBox2107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2107.Location = New System.Drawing.Point(268, 1636)
        Me.TextBox2107.Name = "TextBox2107"
        Me.TextBox2107.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2107.TabIndex = 2107
        Me.TextBox2107.Text = ""
        Me.TextBox2107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2106
        '
        Me.TextBox2106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "SpecDate02Year"))
        Me.TextBox2106.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2106.Location = New System.Drawing.Point(222, 1636)
        Me.TextBox2106.Name = "TextBox2106"
        Me.TextBox2106.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2106.TabIndex = 2106
        Me.TextBox2106.Text = ""
        Me.TextBox2106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2103
        '
        Me.TextBox2103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "SpecDate01Day"))
        Me.TextBox2103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2103.Location = New System.Drawing.Point(314, 1616)
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2103.TabIndex = 2103
        Me.TextBox2103.Text = ""
        Me.TextBox2103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2102
        '
        Me.TextBox2102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "SpecDate01Month"))
        Me.TextBox2102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2102.Location = New System.Drawing.Point(268, 1616)
        Me.TextBox2102.Name = "TextBox2102"
        Me.TextBox2102.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2102.TabIndex = 2102
        Me.TextBox2102.Text = ""
        Me.TextBox2102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2101
        '
        Me.TextBox2101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "SpecDate01Year"))
        Me.TextBox2101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2101.Location = New System.Drawing.Point(222, 1616)
        Me.TextBox2101.Name = "TextBox2101"
        Me.TextBox2101.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2101.TabIndex = 2101
        Me.TextBox2101.Text = ""
        Me.TextBox2101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2099
        '
        Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "CompletDateDay"))
        Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2099.Location = New System.Drawing.Point(374, 1560)
        Me.TextBox2099.Name = "TextBox2099"
        Me.TextBox2099.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2099.TabIndex = 2099
        Me.TextBox2099.Text = ""
        Me.TextBox2099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2098
        '
        Me.TextBox2098.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2098.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "CompletDateMonth"))
        Me.TextBox2098.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2098.Location = New System.Drawing.Point(328, 1560)
        Me.TextBox2098.Name = "TextBox2098"
        Me.TextBox2098.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2098.TabIndex = 2098
        Me.TextBox2098.Text = ""
        Me.TextBox2098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2097
        '
        Me.TextBox2097.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2097.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView12_1, "CompletDateYear"))
        Me.TextBox2097.ImeMode = System.Windows.Forms.ImeMode.Off
    End Sub

#End Region

End Class
