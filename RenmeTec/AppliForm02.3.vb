Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form


#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm02))
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox1006 = New System.Windows.Forms.TextBox
        Me.DataView64 = New System.Data.DataView
        Me.dsShinseikun = New dsShinseikun
        Me.Button1001 = New System.Windows.Forms.Button
        Me.TextBox1004 = New System.Windows.Forms.TextBox
        Me.TextBox1003 = New System.Windows.Forms.TextBox
        Me.TextBox1002 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1001 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1101 = New System.Windows.Forms.ListBox
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.dsShinsei = New dsShinsei
        Me.TextBox1005 = New System.Windows.Forms.TextBox
        Me.TextBox1001 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Button1002 = New System.Windows.Forms.Button
        Me.Label111 = New System.Windows.Forms.Label
        Me.PictureBox101 = New System.Windows.Forms.PictureBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei6 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei7 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei8 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button002 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button001 = New System.Windows.Forms.Button
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DataView1 = New System.Data.DataView
        Me.DataView2 = New System.Data.DataView
        Me.DataView3 = New System.Data.DataView
        Me.dsMail = New dsMail
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.TextBox2107 = New System.Windows.Forms.TextBox
        Me.DataView65_1 = New System.Data.DataView
        Me.Label144 = New System.Windows.Forms.Label
        Me.TextBox2087 = New System.Windows.Forms.TextBox
        Me.TextBox2090 = New System.Windows.Forms.TextBox
        Me.TextBox2089 = New System.Windows.Forms.TextBox
        Me.TextBox2088 = New System.Windows.Forms.TextBox
        Me.TextBox2084 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox2086 = New System.Windows.Forms.ComboBox
        Me.ComboBox2085 = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Edit2081 = New GrapeCity.Win.Input.Edit
        Me.TextBox2083 = New System.Windows.Forms.TextBox
        Me.TextBox2082 = New System.Windows.Forms.TextBox
        Me.TextBox2080 = New System.Windows.Forms.TextBox
        Me.Button2309 = New System.Windows.Forms.Button
        Me.ComboBox2079 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.MonthCalendar2001 = New System.Windows.Forms.MonthCalendar
        Me.ListBox2261 = New System.Windows.Forms.ListBox
        Me.ListBox2271 = New System.Windows.Forms.ListBox
        Me.Button2314 = New System.Windows.Forms.Button
        Me.Button2312 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Button2311 = New System.Windows.Forms.Button
        Me.Button2310 = New System.Windows.Forms.Button
        Me.TextBox2105 = New System.Windows.Forms.TextBox
        Me.TextBox2104 = New System.Windows.Forms.TextBox
        Me.TextBox2103 = New System.Windows.Forms.TextBox
        Me.TextBox2100 = New System.Windows.Forms.TextBox
        Me.TextBox2099 = New System.Windows.Forms.TextBox
        Me.TextBox2098 = New System.Windows.Forms.TextBox
        Me.TextBox2096 = New System.Windows.Forms.TextBox
        Me.TextBox2095 = New System.Windows.Forms.TextBox
        Me.TextBox2094 = New System.Windows.Forms.TextBox
        Me.TextBox2093 = New System.Windows.Forms.TextBox
        Me.TextBox2092 = New System.Windows.Forms.TextBox
        Me.TextBox2091 = New System.Windows.Forms.TextBox
        Me.TextBox2106 = New System.Windows.Forms.TextBox
        Me.TextBox2101 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.ComboBox2102 = New System.Windows.Forms.ComboBox
        Me.ComboBox2097 = New System.Windows.Forms.ComboBox
        Me.Button2315 = New System.Windows.Forms.Button
        Me.Button2313 = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label2000_1idx = New System.Windows.Forms.Label
        Me.Label2000idx = New System.Windows.Forms.Label
        Me.DataView65 = New System.Data.DataView
        Me.Button2306 = New System.Windows.Forms.Button
        Me.Button2305 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Button2304 = New System.Windows.Forms.Button
        Me.Mask2066 = New GrapeCity.Win.Input.Mask
        Me.TextBox2068 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox2064 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox2061 = New System.Windows.Forms.TextBox
        Me.TextBox2060 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox2065 = New System.Windows.Forms.TextBox
        Me.ComboBox2063 = New System.Windows.Forms.ComboBox
        Me.ComboBox2059 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBox2062 = New System.Windows.Forms.ComboBox
        Me.TextBox2070 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.ComboBox2058 = New System.Windows.Forms.ComboBox
        Me.TextBox2069 = New System.Windows.Forms.TextBox
        Me.ComboBox2067 = New System.Windows.Forms.ComboBox
        Me.Mask2053 = New GrapeCity.Win.Input.Mask
        Me.TextBox2055 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox2051 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox2048 = New System.Windows.Forms.TextBox
        Me.TextBox2047 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox2052 = New System.Windows.Forms.TextBox
        Me.ComboBox2050 = New System.Windows.Forms.ComboBox
        Me.ComboBox2046 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox2049 = New System.Windows.Forms.ComboBox
        Me.TextBox2057 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBox2045 = New System.Windows.Forms.ComboBox
        Me.TextBox2056 = New System.Windows.Forms.TextBox
        Me.ComboBox2054 = New System.Windows.Forms.ComboBox
        Me.Mask2040 = New GrapeCity.Win.Input.Mask
        Me.TextBox2031 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Mask2075 = New GrapeCity.Win.Input.Mask
        Me.Mask2027 = New GrapeCity.Win.Input.Mask
        Me.Mask2015 = New GrapeCity.Win.Input.Mask
        Me.Mask2003 = New GrapeCity.Win.Input.Mask
        Me.Edit2001 = New GrapeCity.Win.Input.Edit
        Me.ListBox2241 = New System.Windows.Forms.ListBox
        Me.ListBox2211 = New System.Windows.Forms.ListBox
        Me.ListBox2201 = New System.Windows.Forms.ListBox
        Me.Button2308 = New System.Windows.Forms.Button
        Me.TextBox2078 = New System.Windows.Forms.TextBox
        Me.TextBox2074 = New System.Windows.Forms.TextBox
        Me.TextBox2030 = New System.Windows.Forms.TextBox
        Me.TextBox2026 = New System.Windows.Forms.TextBox
        Me.TextBox2022 = New System.Windows.Forms.TextBox
        Me.TextBox2018 = New System.Windows.Forms.TextBox
        Me.TextBox2014 = New System.Windows.Forms.TextBox
        Me.TextBox2010 = New System.Windows.Forms.TextBox
        Me.TextBox2006 = New System.Windows.Forms.TextBox
        Me.ComboBox2072 = New System.Windows.Forms.ComboBox
        Me.ComboBox2024 = New System.Windows.Forms.ComboBox
        Me.ComboBox2012 = New System.Windows.Forms.ComboBox
        Me.ComboBox2020 = New System.Windows.Forms.ComboBox
        Me.ComboBox2008 = New System.Windows.Forms.ComboBox
        Me.ComboBox2023 = New System.Windows.Forms.ComboBox
        Me.ComboBox2011 = New System.Windows.Forms.ComboBox
        Me.ComboBox2019 = New System.Windows.Forms.ComboBox
        Me.ComboBox2007 = New System.Windows.Forms.ComboBox
        Me.ComboBox2076 = New System.Windows.Forms.ComboBox
        Me.ComboBox2028 = New System.Windows.Forms.ComboBox
        Me.ComboBox2016 = New System.Windows.Forms.ComboBox
        Me.ComboBox2004 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox2077 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox2073 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2071 = New System.Windows.Forms.TextBox
        Me.Button2307 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox2029 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox2025 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox2021 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Button2303 = New System.Windows.Forms.Button
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.TextBox2017 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.TextBox2013 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.TextBox2009 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Button2302 = New System.Windows.Forms.Button
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.TextBox2005 = New System.Windows.Forms.TextBox
        Me.TextBox2002 = New System.Windows.Forms.TextBox
        Me.Button2301 = New System.Windows.Forms.Button
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label1201 = New System.Windows.Forms.Label
        Me.TextBox2042 = New System.Windows.Forms.TextBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBox2038 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox2035 = New System.Windows.Forms.TextBox
        Me.TextBox2034 = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.TextBox2039 = New System.Windows.Forms.TextBox
        Me.ComboBox2037 = New System.Windows.Forms.ComboBox
        Me.ComboBox2033 = New System.Windows.Forms.ComboBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.ComboBox2036 = New System.Windows.Forms.ComboBox
        Me.TextBox2044 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.ComboBox2032 = New System.Windows.Forms.ComboBox
        Me.TextBox2043 = New System.Windows.Forms.TextBox
        Me.ComboBox2041 = New System.Windows.Forms.ComboBox
        Me.odaShinseikun64 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun65 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun65_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.DataView2_2 = New System.Data.DataView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel10.SuspendLayout()
        CType(Me.DataView64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.DataView65_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2081, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2075, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2027, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask2003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2001, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel10.Controls.Add(Me.Button1001)
        Me.Panel10.Controls.Add(Me.TextBox1004)
        Me.Panel10.Controls.Add(Me.TextBox1003)
        Me.Panel10.Controls.Add(Me.TextBox1002)
        Me.Panel10.Controls.Add(Me.MonthCalendar1001)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.TextBox1005)
        Me.Panel10.Controls.Add(Me.TextBox1001)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Button1002)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.PictureBox101)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.Label103)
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
        Me.TextBox1006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "Applicant2"))
        Me.TextBox1006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1006.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1006.Location = New System.Drawing.Point(240, 298)
        Me.TextBox1006.MaxLength = 32
        Me.TextBox1006.Name = "TextBox1006"
        Me.TextBox1006.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1006.TabIndex = 1006
        Me.TextBox1006.Text = ""
        '
        'DataView64
        '
        Me.DataView64.Table = Me.dsShinseikun.Table64
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Button1001
        '
        Me.Button1001.BackColor = System.Drawing.Color.Silver
        Me.Button1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1001.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1001.Location = New System.Drawing.Point(344, 230)
        Me.Button1001.Name = "Button1001"
        Me.Button1001.Size = New System.Drawing.Size(40, 20)
        Me.Button1001.TabIndex = 1001
        Me.Button1001.TabStop = False
        Me.Button1001.Text = "選択"
        '
        'TextBox1004
        '
        Me.TextBox1004.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "PassesDay"))
        Me.TextBox1004.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1004.Location = New System.Drawing.Point(546, 230)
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
        Me.TextBox1003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "PassesMonth"))
        Me.TextBox1003.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1003.Location = New System.Drawing.Point(486, 230)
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
        Me.TextBox1002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "PassesYear"))
        Me.TextBox1002.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1002.Location = New System.Drawing.Point(426, 230)
        Me.TextBox1002.Name = "TextBox1002"
        Me.TextBox1002.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1002.TabIndex = 1002
        Me.TextBox1002.Text = ""
        Me.TextBox1002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1001
        '
        Me.MonthCalendar1001.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1001.Location = New System.Drawing.Point(-120, 136)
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
        'TextBox1005
        '
        Me.TextBox1005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "Applicant"))
        Me.TextBox1005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1005.Location = New System.Drawing.Point(240, 278)
        Me.TextBox1005.MaxLength = 32
        Me.TextBox1005.Name = "TextBox1005"
        Me.TextBox1005.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1005.TabIndex = 1005
        Me.TextBox1005.Text = ""
        '
        'TextBox1001
        '
        Me.TextBox1001.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "Director"))
        Me.TextBox1001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox1001.Location = New System.Drawing.Point(256, 174)
        Me.TextBox1001.MaxLength = 10
        Me.TextBox1001.Name = "TextBox1001"
        Me.TextBox1001.Size = New System.Drawing.Size(104, 20)
        Me.TextBox1001.TabIndex = 1001
        Me.TextBox1001.Text = ""
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(320, 80)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(61, 18)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "(第一面)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(240, 46)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(203, 24)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "確認申請書（昇降機）"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(16, 8)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(472, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "第八号様式（第一条の三、第二条、第二条の二、第三条の三関係）（昇降機用）（Ａ４）"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(582, 230)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "日"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(522, 230)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "月"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(462, 230)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "年"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(390, 230)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(32, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "平成"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView64, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(32, 48)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(24, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1002
        '
        Me.Button1002.BackColor = System.Drawing.Color.Silver
        Me.Button1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1002.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1002.Location = New System.Drawing.Point(240, 258)
        Me.Button1002.Name = "Button1002"
        Me.Button1002.Size = New System.Drawing.Size(40, 20)
        Me.Button1002.TabIndex = 1002
        Me.Button1002.TabStop = False
        Me.Button1002.Text = "選択"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(582, 278)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "印"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox101
        '
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(40, 330)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox101.TabIndex = 2
        Me.PictureBox101.TabStop = False
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(160, 278)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "申請者氏名"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(368, 174)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "様"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(56, 174)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(192, 20)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "建築主事又は指定確認検査機関"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(40, 110)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(592, 32)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "　建築基準法第８７条の２において準用する同法第６条第１項又は第６条の２第１項の規定による確認を申請します。この申請書及び添付図書に記載の" & _
            "事項は、事実に相違ありません。"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        '
        'odaShinsei
        '
        Me.odaShinsei.DeleteCommand = Me.OleDbDeleteCommand7
        Me.odaShinsei.InsertCommand = Me.OleDbInsertCommand7
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand7
        Me.odaShinsei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Kana", "Kana"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        Me.odaShinsei.UpdateCommand = Me.OleDbUpdateCommand7
        '
        'OleDbDeleteCommand7
        '
        Me.OleDbDeleteCommand7.CommandText = "DELETE FROM ShareTBL1 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
            " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR " & _
            "? IS NULL AND Kana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Na" & _
            "me = ? OR ? IS NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)" & _
            ""
        Me.OleDbDeleteCommand7.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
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
    End Sub

#End Region

End Class
