Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports GrapeCity.Win.Input

Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'この呼び出しは、Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TextBox1006 = New System.Windows.Forms.TextBox()
        Me.DataView81 = New System.Data.DataView()
        Me.dsShinseikun = New MimeZa.dsShinseikun()
        Me.MonthCalendar1001 = New System.Windows.Forms.MonthCalendar()
        Me.ListBox1101 = New System.Windows.Forms.ListBox()
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.dsShinsei = New MimeZa.dsShinsei()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1001 = New System.Windows.Forms.Button()
        Me.TextBox1004 = New System.Windows.Forms.TextBox()
        Me.TextBox1003 = New System.Windows.Forms.TextBox()
        Me.TextBox1002 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox1005 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.ComboBox1001 = New System.Windows.Forms.ComboBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label1000idx = New System.Windows.Forms.Label()
        Me.Button1002 = New System.Windows.Forms.Button()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DataView2 = New System.Data.DataView()
        Me.DataView3 = New System.Data.DataView()
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label001 = New System.Windows.Forms.Label()
        Me.Button002 = New System.Windows.Forms.Button()
        Me.TextBox001 = New System.Windows.Forms.TextBox()
        Me.Button001 = New System.Windows.Forms.Button()
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.ocnMail = New System.Data.OleDb.OleDbConnection()
        Me.dsMail = New MimeZa.dsMail()
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.odaShinsei3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.ListBox2241 = New System.Windows.Forms.ListBox()
        Me.ListBox2211 = New System.Windows.Forms.ListBox()
        Me.ListBox2201 = New System.Windows.Forms.ListBox()
        Me.Label2000_1idx = New System.Windows.Forms.Label()
        Me.DataView82_1 = New System.Data.DataView()
        Me.Label2000idx = New System.Windows.Forms.Label()
        Me.DataView82 = New System.Data.DataView()
        Me.TextBox2154 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Mask2150 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2153 = New System.Windows.Forms.TextBox()
        Me.TextBox2149 = New System.Windows.Forms.TextBox()
        Me.TextBox2145 = New System.Windows.Forms.TextBox()
        Me.ComboBox2147 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2143 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2146 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2142 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2151 = New System.Windows.Forms.ComboBox()
        Me.TextBox2152 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox2148 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TextBox2144 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Button2314 = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TextBox2141 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Mask2137 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2140 = New System.Windows.Forms.TextBox()
        Me.TextBox2136 = New System.Windows.Forms.TextBox()
        Me.TextBox2132 = New System.Windows.Forms.TextBox()
        Me.ComboBox2134 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2130 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2133 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2129 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2138 = New System.Windows.Forms.ComboBox()
        Me.TextBox2139 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox2135 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox2131 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Button2313 = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox2128 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Mask2124 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2127 = New System.Windows.Forms.TextBox()
        Me.TextBox2123 = New System.Windows.Forms.TextBox()
        Me.TextBox2119 = New System.Windows.Forms.TextBox()
        Me.ComboBox2121 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2117 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2120 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2116 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2125 = New System.Windows.Forms.ComboBox()
        Me.TextBox2126 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox2122 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox2118 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Button2312 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox2115 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Button2306 = New System.Windows.Forms.Button()
        Me.Button2305 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button2304 = New System.Windows.Forms.Button()
        Me.Mask2066 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2068 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox2064 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox2061 = New System.Windows.Forms.TextBox()
        Me.TextBox2060 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox2065 = New System.Windows.Forms.TextBox()
        Me.ComboBox2063 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2059 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox2062 = New System.Windows.Forms.ComboBox()
        Me.TextBox2070 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ComboBox2058 = New System.Windows.Forms.ComboBox()
        Me.TextBox2069 = New System.Windows.Forms.TextBox()
        Me.ComboBox2067 = New System.Windows.Forms.ComboBox()
        Me.Mask2053 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2055 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox2051 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox2048 = New System.Windows.Forms.TextBox()
        Me.TextBox2047 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox2052 = New System.Windows.Forms.TextBox()
        Me.ComboBox2050 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2046 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox2049 = New System.Windows.Forms.ComboBox()
        Me.TextBox2057 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox2045 = New System.Windows.Forms.ComboBox()
        Me.TextBox2056 = New System.Windows.Forms.TextBox()
        Me.ComboBox2054 = New System.Windows.Forms.ComboBox()
        Me.Mask2040 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2031 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Mask2159 = New GrapeCity.Win.Input.Mask()
        Me.Mask2111 = New GrapeCity.Win.Input.Mask()
        Me.Mask2027 = New GrapeCity.Win.Input.Mask()
        Me.Mask2015 = New GrapeCity.Win.Input.Mask()
        Me.Mask2003 = New GrapeCity.Win.Input.Mask()
        Me.Edit2001 = New GrapeCity.Win.Input.Edit()
        Me.Button2316 = New System.Windows.Forms.Button()
        Me.TextBox2162 = New System.Windows.Forms.TextBox()
        Me.TextBox2158 = New System.Windows.Forms.TextBox()
        Me.TextBox2114 = New System.Windows.Forms.TextBox()
        Me.TextBox2110 = New System.Windows.Forms.TextBox()
        Me.TextBox2106 = New System.Windows.Forms.TextBox()
        Me.TextBox2030 = New System.Windows.Forms.TextBox()
        Me.TextBox2026 = New System.Windows.Forms.TextBox()
        Me.TextBox2022 = New System.Windows.Forms.TextBox()
        Me.TextBox2018 = New System.Windows.Forms.TextBox()
        Me.TextBox2014 = New System.Windows.Forms.TextBox()
        Me.TextBox2010 = New System.Windows.Forms.TextBox()
        Me.TextBox2006 = New System.Windows.Forms.TextBox()
        Me.ComboBox2156 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2108 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2024 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2012 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2104 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2020 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2008 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2107 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2023 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2011 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2103 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2019 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2007 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2160 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2112 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2028 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2016 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2004 = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox2163 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2161 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox2157 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2155 = New System.Windows.Forms.TextBox()
        Me.Button2315 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox2113 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox2109 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox2105 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button2311 = New System.Windows.Forms.Button()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox2029 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox2025 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.TextBox2021 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Button2303 = New System.Windows.Forms.Button()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox2017 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.TextBox2013 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.TextBox2009 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Button2302 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.TextBox2005 = New System.Windows.Forms.TextBox()
        Me.TextBox2002 = New System.Windows.Forms.TextBox()
        Me.Button2301 = New System.Windows.Forms.Button()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label1201 = New System.Windows.Forms.Label()
        Me.Mask1 = New GrapeCity.Win.Input.Mask()
        Me.TextBox2042 = New System.Windows.Forms.TextBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.TextBox2038 = New System.Windows.Forms.TextBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.TextBox2035 = New System.Windows.Forms.TextBox()
        Me.TextBox2034 = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.TextBox2039 = New System.Windows.Forms.TextBox()
        Me.ComboBox2037 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2033 = New System.Windows.Forms.ComboBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.ComboBox2036 = New System.Windows.Forms.ComboBox()
        Me.TextBox2044 = New System.Windows.Forms.TextBox()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.ComboBox2032 = New System.Windows.Forms.ComboBox()
        Me.TextBox2043 = New System.Windows.Forms.TextBox()
        Me.ComboBox2041 = New System.Windows.Forms.ComboBox()
        Me.Mask2 = New GrapeCity.Win.Input.Mask()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Number3011 = New GrapeCity.Win.Input.Number()
        Me.DataView83 = New System.Data.DataView()
        Me.Number3010 = New GrapeCity.Win.Input.Number()
        Me.ComboBox3009 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3008 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3007 = New System.Windows.Forms.ComboBox()
        Me.MonthCalendar3201 = New System.Windows.Forms.MonthCalendar()
        Me.ListBox3101 = New System.Windows.Forms.ListBox()
        Me.ListBox3104 = New System.Windows.Forms.ListBox()
        Me.TextBox3025 = New System.Windows.Forms.TextBox()
        Me.TextBox3024 = New System.Windows.Forms.TextBox()
        Me.Label383 = New System.Windows.Forms.Label()
        Me.Label384 = New System.Windows.Forms.Label()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.ComboBox3017 = New System.Windows.Forms.ComboBox()
        Me.Label430 = New System.Windows.Forms.Label()
        Me.Button3204 = New System.Windows.Forms.Button()
        Me.TextBox3016 = New System.Windows.Forms.TextBox()
        Me.TextBox3015 = New System.Windows.Forms.TextBox()
        Me.TextBox3014 = New System.Windows.Forms.TextBox()
        Me.Label426 = New System.Windows.Forms.Label()
        Me.Label429 = New System.Windows.Forms.Label()
        Me.Label428 = New System.Windows.Forms.Label()
        Me.Label427 = New System.Windows.Forms.Label()
        Me.Label425 = New System.Windows.Forms.Label()
        Me.TextBox3013 = New System.Windows.Forms.TextBox()
        Me.Label424 = New System.Windows.Forms.Label()
        Me.Label423 = New System.Windows.Forms.Label()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.Number3012 = New GrapeCity.Win.Input.Number()
        Me.Label620 = New System.Windows.Forms.Label()
        Me.Label612 = New System.Windows.Forms.Label()
        Me.Label391 = New System.Windows.Forms.Label()
        Me.Label388 = New System.Windows.Forms.Label()
        Me.Button3203 = New System.Windows.Forms.Button()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ComboBox3006 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ComboBox3005 = New System.Windows.Forms.ComboBox()
        Me.Label846 = New System.Windows.Forms.Label()
        Me.TextBox3004 = New System.Windows.Forms.TextBox()
        Me.TextBox3002 = New System.Windows.Forms.TextBox()
        Me.Button3202 = New System.Windows.Forms.Button()
        Me.Button3201 = New System.Windows.Forms.Button()
        Me.Label433 = New System.Windows.Forms.Label()
        Me.ComboBox3003 = New System.Windows.Forms.ComboBox()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.ComboBox3001 = New System.Windows.Forms.ComboBox()
        Me.Label431 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button3206 = New System.Windows.Forms.Button()
        Me.Button3205 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3023 = New System.Windows.Forms.TextBox()
        Me.TextBox3022 = New System.Windows.Forms.TextBox()
        Me.TextBox3021 = New System.Windows.Forms.TextBox()
        Me.TextBox3020 = New System.Windows.Forms.TextBox()
        Me.TextBox3019 = New System.Windows.Forms.TextBox()
        Me.TextBox3018 = New System.Windows.Forms.TextBox()
        Me.TextBox3026 = New System.Windows.Forms.TextBox()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label3000idx = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.PictureBox209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox207 = New System.Windows.Forms.PictureBox()
        Me.PictureBox206 = New System.Windows.Forms.PictureBox()
        Me.PictureBox205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox204 = New System.Windows.Forms.PictureBox()
        Me.PictureBox203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox201 = New System.Windows.Forms.PictureBox()
        Me.odaShinseikun81 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun82 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun82_1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun83 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand()
        Me.DataView1 = New System.Data.DataView()
        Me.odaShinseikun2_2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun2_1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.DataView2_1 = New System.Data.DataView()
        Me.DataView2_2 = New System.Data.DataView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel10.SuspendLayout()
        CType(Me.DataView81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.DataView82_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2027, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.Number3011, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3010, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3012, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox1006)
        Me.Panel10.Controls.Add(Me.MonthCalendar1001)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.Button1001)
        Me.Panel10.Controls.Add(Me.TextBox1004)
        Me.Panel10.Controls.Add(Me.TextBox1003)
        Me.Panel10.Controls.Add(Me.TextBox1002)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.Controls.Add(Me.TextBox1005)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.ComboBox1001)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label1000idx)
        Me.Panel10.Controls.Add(Me.Button1002)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox1006
        '
        Me.TextBox1006.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "NotificationName2"))
        Me.TextBox1006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1006.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1006.Location = New System.Drawing.Point(240, 292)
        Me.TextBox1006.MaxLength = 32
        Me.TextBox1006.Name = "TextBox1006"
        Me.TextBox1006.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1006.TabIndex = 1006
        Me.TextBox1006.Text = ""
        '
        'DataView81
        '
        Me.DataView81.Table = Me.dsShinseikun.Table81
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'MonthCalendar1001
        '
        Me.MonthCalendar1001.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1001.Location = New System.Drawing.Point(-16, 256)
        Me.MonthCalendar1001.Name = "MonthCalendar1001"
        Me.MonthCalendar1001.ScrollChange = 1
        Me.MonthCalendar1001.TabIndex = 0
        Me.MonthCalendar1001.TabStop = False
        Me.MonthCalendar1001.Visible = False
        '
        'ListBox1101
        '
        Me.ListBox1101.ContextMenu = Me.ContextMenu2
        Me.ListBox1101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1101.DataSource = Me.dsShinsei
        Me.ListBox1101.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1101.Location = New System.Drawing.Point(656, 104)
        Me.ListBox1101.Name = "ListBox1101"
        Me.ListBox1101.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1101.TabIndex = 0
        Me.ListBox1101.TabStop = False
        Me.ListBox1101.Visible = False
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "中止"
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(40, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(592, 32)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "　工事を完了しましたので、建築基準法第８７条第１項において読み替えて準用する同法第７条第１項の規定により、届け出ます。"
        '
        'Button1001
        '
        Me.Button1001.BackColor = System.Drawing.Color.Silver
        Me.Button1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1001.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1001.Location = New System.Drawing.Point(344, 212)
        Me.Button1001.Name = "Button1001"
        Me.Button1001.Size = New System.Drawing.Size(40, 20)
        Me.Button1001.TabIndex = 0
        Me.Button1001.TabStop = False
        Me.Button1001.Text = "選択"
        '
        'TextBox1004
        '
        Me.TextBox1004.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "PassesDay"))
        Me.TextBox1004.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1004.Location = New System.Drawing.Point(546, 212)
        Me.TextBox1004.Name = "TextBox1004"
        Me.TextBox1004.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1004.TabIndex = 1004
        Me.TextBox1004.Text = ""
        Me.TextBox1004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1003
        '
        Me.TextBox1003.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1003.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "PassesMonth"))
        Me.TextBox1003.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1003.Location = New System.Drawing.Point(486, 212)
        Me.TextBox1003.Name = "TextBox1003"
        Me.TextBox1003.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1003.TabIndex = 1003
        Me.TextBox1003.Text = ""
        Me.TextBox1003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1002
        '
        Me.TextBox1002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "PassesYear"))
        Me.TextBox1002.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1002.Location = New System.Drawing.Point(426, 212)
        Me.TextBox1002.Name = "TextBox1002"
        Me.TextBox1002.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1002.TabIndex = 1002
        Me.TextBox1002.Text = ""
        Me.TextBox1002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(16, 8)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(216, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "第二十号様式（第四の二関係）（Ａ４）"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(64, 174)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(72, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "建築主事"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(328, 80)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(61, 18)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "(第一面)"
        '
        'TextBox1005
        '
        Me.TextBox1005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "NotificationName"))
        Me.TextBox1005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1005.Location = New System.Drawing.Point(240, 272)
        Me.TextBox1005.MaxLength = 32
        Me.TextBox1005.Name = "TextBox1005"
        Me.TextBox1005.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1005.TabIndex = 1005
        Me.TextBox1005.Text = ""
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(296, 46)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(116, 24)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "工事完了届"
        '
        'ComboBox1001
        '
        Me.ComboBox1001.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox1001.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "Director"))
        Me.ComboBox1001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox1001.Location = New System.Drawing.Point(136, 174)
        Me.ComboBox1001.MaxLength = 10
        Me.ComboBox1001.Name = "ComboBox1001"
        Me.ComboBox1001.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox1001.TabIndex = 1001
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(582, 212)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "日"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(522, 212)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "月"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(462, 212)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "年"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1000idx
        '
        Me.Label1000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView81, "HousingID"))
        Me.Label1000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label1000idx.Location = New System.Drawing.Point(32, 48)
        Me.Label1000idx.Name = "Label1000idx"
        Me.Label1000idx.Size = New System.Drawing.Size(16, 13)
        Me.Label1000idx.TabIndex = 0
        Me.Label1000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1002
        '
        Me.Button1002.BackColor = System.Drawing.Color.Silver
        Me.Button1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1002.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1002.Location = New System.Drawing.Point(240, 252)
        Me.Button1002.Name = "Button1002"
        Me.Button1002.Size = New System.Drawing.Size(40, 20)
        Me.Button1002.TabIndex = 0
        Me.Button1002.TabStop = False
        Me.Button1002.Text = "選択"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(582, 272)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 20)
        Me.Label110.TabIndex = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
        InitializeComponentPart23()
        InitializeComponentPart24()

    End Sub

#End Region
End Class
