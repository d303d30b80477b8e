Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Private tableTable11 As Table11DataTable
    
    Private tableTable13 As Table13DataTable
    
    Private tableTable21 As Table21DataTable
    
    Private table_Table21_1 As _Table21_1DataTable
    
    Private table_Table21_2 As _Table21_2DataTable
    
    Private tableTable22 As Table22DataTable
    
    Private tableTable31 As Table31DataTable
    
    Private tableTable32 As Table32DataTable
    
    Private table_Table32_1 As _Table32_1DataTable
    
    Private table_Table32_2 As _Table32_2DataTable
    
    Private tableTable33 As Table33DataTable
    
    Private tableTable34 As Table34DataTable
    
    Private table_Table34_1 As _Table34_1DataTable
    
    Private table_Table34_2 As _Table34_2DataTable
    
    Private tableTable41 As Table41DataTable
    
    Private tableTable42 As Table42DataTable
    
    Private table_Table42_1 As _Table42_1DataTable
    
    Private table_Table42_2 As _Table42_2DataTable
    
    Private tableTable43 As Table43DataTable
    
    Private tableTable44 As Table44DataTable
    
    Private table_Table44_1 As _Table44_1DataTable
    
    Private table_Table44_2 As _Table44_2DataTable
    
    Private tableTable64 As Table64DataTable
    
    Private tableTable66 As Table66DataTable
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table11() As Table11DataTable
        Get
            Return Me.tableTable11
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table13() As Table13DataTable
        Get
            Return Me.tableTable13
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table21() As Table21DataTable
        Get
            Return Me.tableTable21
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table21_1() As _Table21_1DataTable
        Get
            Return Me.table_Table21_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table21_2() As _Table21_2DataTable
        Get
            Return Me.table_Table21_2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table22() As Table22DataTable
        Get
            Return Me.tableTable22
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table31() As Table31DataTable
        Get
            Return Me.tableTable31
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table32() As Table32DataTable
        Get
            Return Me.tableTable32
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table32_1() As _Table32_1DataTable
        Get
            Return Me.table_Table32_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table32_2() As _Table32_2DataTable
        Get
            Return Me.table_Table32_2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table33() As Table33DataTable
        Get
            Return Me.tableTable33
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table34() As Table34DataTable
        Get
            Return Me.tableTable34
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table34_1() As _Table34_1DataTable
        Get
            Return Me.table_Table34_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table34_2() As _Table34_2DataTable
        Get
            Return Me.table_Table34_2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table41() As Table41DataTable
        Get
            Return Me.tableTable41
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table42() As Table42DataTable
        Get
            Return Me.tableTable42
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table42_1() As _Table42_1DataTable
        Get
            Return Me.table_Table42_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table42_2() As _Table42_2DataTable
        Get
            Return Me.table_Table42_2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table43() As Table43DataTable
        Get
            Return Me.tableTable43
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table44() As Table44DataTable
        Get
            Return Me.tableTable44
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table44_1() As _Table44_1DataTable
        Get
            Return Me.table_Table44_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table44_2() As _Table44_2DataTable
        Get
            Return Me.table_Table44_2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table64() As Table64DataTable
        Get
            Return Me.tableTable64
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table66() As Table66DataTable
        Get
            Return Me.tableTable66
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsShinseikun"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsShinseikun.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableTable0 = New Table0DataTable
        MyBase.Tables.Add(Me.tableTable0)
        Me.tableTable23 = New Table23DataTable
        MyBase.Tables.Add(Me.tableTable23)
        Me.tableTable12 = New Table12DataTable
        MyBase.Tables.Add(Me.tableTable12)
        Me.table_Table12_1 = New _Table12_1DataTable
        MyBase.Tables.Add(Me.table_Table12_1)
        Me.tableTable14 = New Table14DataTable
        MyBase.Tables.Add(Me.tableTable14)
        Me.table_Table14_1 = New _Table14_1DataTable
        MyBase.Tables.Add(Me.table_Table14_1)
        Me.tableTable51 = New Table51DataTable
        MyBase.Tables.Add(Me.tableTable51)
        Me.tableTable52 = New Table52DataTable
        MyBase.Tables.Add(Me.tableTable52)
        Me.tableTable65 = New Table65DataTable
        MyBase.Tables.Add(Me.tableTable65)
        Me.table_Table65_1 = New _Table65_1DataTable
        MyBase.Tables.Add(Me.table_Table65_1)
        Me.tableTable67 = New Table67DataTable
        MyBase.Tables.Add(Me.tableTable67)
        Me.table_Table67_1 = New _Table67_1DataTable
        MyBase.Tables.Add(Me.table_Table67_1)
        Me.tableTable90 = New Table90DataTable
        MyBase.Tables.Add(Me.tableTable90)
        Me.tableTable19 = New Table19DataTable
        MyBase.Tables.Add(Me.tableTable19)
        Me.tableTable20 = New Table20DataTable
        MyBase.Tables.Add(Me.tableTable20)
        Me.tableTable17 = New Table17DataTable
        MyBase.Tables.Add(Me.tableTable17)
        Me.tableTable18 = New Table18DataTable
        MyBase.Tables.Add(Me.tableTable18)
        Me.tableTable5 = New Table5DataTable
        MyBase.Tables.Add(Me.tableTable5)
        Me.tableTable16 = New Table16DataTable
        MyBase.Tables.Add(Me.tableTable16)
        Me.tableTable4 = New Table4DataTable
        MyBase.Tables.Add(Me.tableTable4)
        Me.tableTable71 = New Table71DataTable
        MyBase.Tables.Add(Me.tableTable71)
        Me.tableTable72 = New Table72DataTable
        MyBase.Tables.Add(Me.tableTable72)
        Me.tableTable73 = New Table73DataTable
        MyBase.Tables.Add(Me.tableTable73)
        Me.table_Table73_1 = New _Table73_1DataTable
        MyBase.Tables.Add(Me.table_Table73_1)
        Me.tableTable74 = New Table74DataTable
        MyBase.Tables.Add(Me.tableTable74)
        Me.tableTable75 = New Table75DataTable
        MyBase.Tables.Add(Me.tableTable75)
        Me.tableTable76 = New Table76DataTable
        MyBase.Tables.Add(Me.tableTable76)
        Me.tableTable77 = New Table77DataTable
        MyBase.Tables.Add(Me.tableTable77)
        Me.tableTable26 = New Table26DataTable
        MyBase.Tables.Add(Me.tableTable26)
        Me.tableTable27 = New Table27DataTable
        MyBase.Tables.Add(Me.tableTable27)
        Me.tableTable28 = New Table28DataTable
        MyBase.Tables.Add(Me.tableTable28)
        Me.tableTable29 = New Table29DataTable
        MyBase.Tables.Add(Me.tableTable29)
        Me.table_Table2_1 = New _Table2_1DataTable
        MyBase.Tables.Add(Me.table_Table2_1)
        Me.table_Table2_2 = New _Table2_2DataTable
        MyBase.Tables.Add(Me.table_Table2_2)
        Me.tableTable81 = New Table81DataTable
        MyBase.Tables.Add(Me.tableTable81)
        Me.tableTable82 = New Table82DataTable
        MyBase.Tables.Add(Me.tableTable82)
        Me.table_Table82_1 = New _Table82_1DataTable
        MyBase.Tables.Add(Me.table_Table82_1)
        Me.tableTable83 = New Table83DataTable
        MyBase.Tables.Add(Me.tableTable83)
        Me.tableTable53 = New Table53DataTable
        MyBase.Tables.Add(Me.tableTable53)
        Me.tableTable54 = New Table54DataTable
        MyBase.Tables.Add(Me.tableTable54)
        Me.tableTable1 = New Table1DataTable
        MyBase.Tables.Add(Me.tableTable1)
        Me.tableTable55 = New Table55DataTable
        MyBase.Tables.Add(Me.tableTable55)
        Me.tableTable56 = New Table56DataTable
        MyBase.Tables.Add(Me.tableTable56)
        Me.tableTable2 = New Table2DataTable
        MyBase.Tables.Add(Me.tableTable2)
        Me.tableTable3 = New Table3DataTable
        MyBase.Tables.Add(Me.tableTable3)
        Me.tableTable61 = New Table61DataTable
        MyBase.Tables.Add(Me.tableTable61)
        Me.tableTable62 = New Table62DataTable
        MyBase.Tables.Add(Me.tableTable62)
        Me.tableTable11 = New Table11DataTable
        MyBase.Tables.Add(Me.tableTable11)
        Me.tableTable13 = New Table13DataTable
        MyBase.Tables.Add(Me.tableTable13)
        Me.tableTable21 = New Table21DataTable
        MyBase.Tables.Add(Me.tableTable21)
        Me.table_Table21_1 = New _Table21_1DataTable
        MyBase.Tables.Add(Me.table_Table21_1)
        Me.table_Table21_2 = New _Table21_2DataTable
        MyBase.Tables.Add(Me.table_Table21_2)
        Me.tableTable22 = New Table22DataTable
        MyBase.Tables.Add(Me.tableTable22)
        Me.tableTable31 = New Table31DataTable
        MyBase.Tables.Add(Me.tableTable31)
        Me.tableTable32 = New Table32DataTable
        MyBase.Tables.Add(Me.tableTable32)
        Me.table_Table32_1 = New _Table32_1DataTable
        MyBase.Tables.Add(Me.table_Table32_1)
        Me.table_Table32_2 = New _Table32_2DataTable
        MyBase.Tables.Add(Me.table_Table32_2)
        Me.tableTable33 = New Table33DataTable
        MyBase.Tables.Add(Me.tableTable33)
        Me.tableTable34 = New Table34DataTable
        MyBase.Tables.Add(Me.tableTable34)
        Me.table_Table34_1 = New _Table34_1DataTable
        MyBase.Tables.Add(Me.table_Table34_1)
        Me.table_Table34_2 = New _Table34_2DataTable
        MyBase.Tables.Add(Me.table_Table34_2)
        Me.tableTable41 = New Table41DataTable
        MyBase.Tables.Add(Me.tableTable41)
        Me.tableTable42 = New Table42DataTable
        MyBase.Tables.Add(Me.tableTable42)
        Me.table_Table42_1 = New _Table42_1DataTable
        MyBase.Tables.Add(Me.table_Table42_1)
        Me.table_Table42_2 = New _Table42_2DataTable
        MyBase.Tables.Add(Me.table_Table42_2)
        Me.tableTable43 = New Table43DataTable
        MyBase.Tables.Add(Me.tableTable43)
        Me.tableTable44 = New Table44DataTable
        MyBase.Tables.Add(Me.tableTable44)
        Me.table_Table44_1 = New _Table44_1DataTable
        MyBase.Tables.Add(Me.table_Table44_1)
        Me.table_Table44_2 = New _Table44_2DataTable
        MyBase.Tables.Add(Me.table_Table44_2)
        Me.tableTable64 = New Table64DataTable
        MyBase.Tables.Add(Me.tableTable64)
        Me.tableTable66 = New Table66DataTable
        MyBase.Tables.Add(Me.tableTable66)
    End Sub
    
    Friend Sub InitVars()
        Me.tableTable0 = CType(MyBase.Tables("Table0"),Table0DataTable)
        If (Not (Me.tableTable0) Is Nothing) Then
            Me.tableTable0.InitVars
        End If
        Me.tableTable23 = CType(MyBase.Tables("Table23"),Table23DataTable)
        If (Not (Me.tableTable23) Is Nothing) Then
            Me.tableTable23.InitVars
        End If
        Me.tableTable12 = CType(MyBase.Tables("Table12"),Table12DataTable)
        If (Not (Me.tableTable12) Is Nothing) Then
            Me.tableTable12.InitVars
        End If
        Me.table_Table12_1 = CType(MyBase.Tables("Table12-1"),_Table12_1DataTable)
        If (Not (Me.table_Table12_1) Is Nothing) Then
            Me.table_Table12_1.InitVars
        End If
        Me.tableTable14 = CType(MyBase.Tables("Table14"),Table14DataTable)
        If (Not (Me.tableTable14) Is Nothing) Then
            Me.tableTable14.InitVars
        End If
        Me.table_Table14_1 = CType(MyBase.Tables("Table14-1"),_Table14_1DataTable)
        If (Not (Me.table_Table14_1) Is Nothing) Then
            Me.table_Table14_1.InitVars
        End If
        Me.tableTable51 = CType(MyBase.Tables("Table51"),Table51DataTable)
        If (Not (Me.tableTable51) Is Nothing) Then
            Me.tableTable51.InitVars
        End If
        Me.tableTable52 = CType(MyBase.Tables("Table52"),Table52DataTable)
        If (Not (Me.tableTable52) Is Nothing) Then
            Me.tableTable52.InitVars
        End If
        Me.tableTable65 = CType(MyBase.Tables("Table65"),Table65DataTable)
        If (Not (Me.tableTable65) Is Nothing) Then
            Me.tableTable65.InitVars
        End If
        Me.table_Table65_1 = CType(MyBase.Tables("Table65-1"),_Table65_1DataTable)
        If (Not (Me.table_Table65_1) Is Nothing) Then
            Me.table_Table65_1.InitVars
        End If
        Me.tableTable67 = CType(MyBase.Tables("Table67"),Table67DataTable)
        If (Not (Me.tableTable67) Is Nothing) Then
            Me.tableTable67.InitVars
        End If
        Me.table_Table67_1 = CType(MyBase.Tables("Table67-1"),_Table67_1DataTable)
        If (Not (Me.table_Table67_1) Is Nothing) Then
            Me.table_Table67_1.InitVars
        End If
        Me.tableTable90 = CType(MyBase.Tables("Table90"),Table90DataTable)
        If (Not (Me.tableTable90) Is Nothing) Then
            Me.tableTable90.InitVars
        End If
        Me.tableTable19 = CType(MyBase.Tables("Table19"),Table19DataTable)
        If (Not (Me.tableTable19) Is Nothing) Then
            Me.tableTable19.InitVars
        End If
        Me.tableTable20 = CType(MyBase.Tables("Table20"),Table20DataTable)
        If (Not (Me.tableTable20) Is Nothing) Then
            Me.tableTable20.InitVars
        End If
        Me.tableTable17 = CType(MyBase.Tables("Table17"),Table17DataTable)
        If (Not (Me.tableTable17) Is Nothing) Then
            Me.tableTable17.InitVars
        End If
        Me.tableTable18 = CType(MyBase.Tables("Table18"),Table18DataTable)
        If (Not (Me.tableTable18) Is Nothing) Then
            Me.tableTable18.InitVars
        End If
        Me.tableTable5 = CType(MyBase.Tables("Table5"),Table5DataTable)
        If (Not (Me.tableTable5) Is Nothing) Then
            Me.tableTable5.InitVars
        End If
        Me.tableTable16 = CType(MyBase.Tables("Table16"),Table16DataTable)
        If (Not (Me.tableTable16) Is Nothing) Then
            Me.tableTable16.InitVars
        End If
        Me.tableTable4 = CType(MyBase.Tables("Table4"),Table4DataTable)
        If (Not (Me.tableTable4) Is Nothing) Then
            Me.tableTable4.InitVars
        End If
        Me.tableTable71 = CType(MyBase.Tables("Table71"),Table71DataTable)
        If (Not (Me.tableTable71) Is Nothing) Then
            Me.tableTable71.InitVars
        End If
        Me.tableTable72 = CType(MyBase.Tables("Table72"),Table72DataTable)
        If (Not (Me.tableTable72) Is Nothing) Then
            Me.tableTable72.InitVars
        End If
        Me.tableTable73 = CType(MyBase.Tables("Table73"),Table73DataTable)
        If (Not (Me.tableTable73) Is Nothing) Then
            Me.tableTable73.InitVars
        End If
        Me.table_Table73_1 = CType(MyBase.Tables("Table73-1"),_Table73_1DataTable)
        If (Not (Me.table_Table73_1) Is Nothing) Then
            Me.table_Table73_1.InitVars
        End If
        Me.tableTable74 = CType(MyBase.Tables("Table74"),Table74DataTable)
        If (Not (Me.tableTable74) Is Nothing) Then
            Me.tableTable74.InitVars
        End If
        Me.tableTable75 = CType(MyBase.Tables("Table75"),Table75DataTable)
        If (Not (Me.tableTable75) Is Nothing) Then
            Me.tableTable75.InitVars
        End If
        Me.tableTable76 = CType(MyBase.Tables("Table76"),Table76DataTable)
        If (Not (Me.tableTable76) Is Nothing) Then
            Me.tableTable76.InitVars
        End If
        Me.tableTable77 = CType(MyBase.Tables("Table77"),Table77DataTable)
        If (Not (Me.tableTable77) Is Nothing) Then
            Me.tableTable77.InitVars
        End If
        Me.tableTable26 = CType(MyBase.Tables("Table26"),Table26DataTable)
        If (Not (Me.tableTable26) Is Nothing) Then
            Me.tableTable26.InitVars
        End If
        Me.tableTable27 = CType(MyBase.Tables("Table27"),Table27DataTable)
        If (Not (Me.tableTable27) Is Nothing) Then
            Me.tableTable27.InitVars
        End If
        Me.tableTable28 = CType(MyBase.Tables("Table28"),Table28DataTable)
        If (Not (Me.tableTable28) Is Nothing) Then
            Me.tableTable28.InitVars
        End If
        Me.tableTable29 = CType(MyBase.Tables("Table29"),Table29DataTable)
        If (Not (Me.tableTable29) Is Nothing) Then
            Me.tableTable29.InitVars
        End If
        Me.table_Table2_1 = CType(MyBase.Tables("Table2-1"),_Table2_1DataTable)
        If (Not (Me.table_Table2_1) Is Nothing) Then
            Me.table_Table2_1.InitVars
        End If
        Me.table_Table2_2 = CType(MyBase.Tables("Table2-2"),_Table2_2DataTable)
        If (Not (Me.table_Table2_2) Is Nothing) Then
            Me.table_Table2_2.InitVars
        End If
        Me.tableTable81 = CType(MyBase.Tables("Table81"),Table81DataTable)
        If (Not (Me.tableTable81) Is Nothing) Then
            Me.tableTable81.InitVars
        End If
        Me.tableTable82 = CType(MyBase.Tables("Table82"),Table82DataTable)
        If (Not (Me.tableTable82) Is Nothing) Then
            Me.tableTable82.InitVars
        End If
        Me.table_Table82_1 = CType(MyBase.Tables("Table82-1"),_Table82_1DataTable)
        If (Not (Me.table_Table82_1) Is Nothing) Then
            Me.table_Table82_1.InitVars
        End If
        Me.tableTable83 = CType(MyBase.Tables("Table83"),Table83DataTable)
        If (Not (Me.tableTable83) Is Nothing) Then
            Me.tableTable83.InitVars
        End If
        Me.tableTable53 = CType(MyBase.Tables("Table53"),Table53DataTable)
        If (Not (Me.tableTable53) Is Nothing) Then
            Me.tableTable53.InitVars
        End If
        Me.tableTable54 = CType(MyBase.Tables("Table54"),Table54DataTable)
        If (Not (Me.tableTable54) Is Nothing) Then
            Me.tableTable54.InitVars
        End If
        Me.tableTable1 = CType(MyBase.Tables("Table1"),Table1DataTable)
        If (Not (Me.tableTable1) Is Nothing) Then
            Me.tableTable1.InitVars
        End If
        Me.tableTable55 = CType(MyBase.Tables("Table55"),Table55DataTable)
        If (Not (Me.tableTable55) Is Nothing) Then
            Me.tableTable55.InitVars
        End If
        Me.tableTable56 = CType(MyBase.Tables("Table56"),Table56DataTable)
        If (Not (Me.tableTable56) Is Nothing) Then
            Me.tableTable56.InitVars
        End If
        Me.tableTable2 = CType(MyBase.Tables("Table2"),Table2DataTable)
        If (Not (Me.tableTable2) Is Nothing) Then
            Me.tableTable2.InitVars
        End If
        Me.tableTable3 = CType(MyBase.Tables("Table3"),Table3DataTable)
        If (Not (Me.tableTable3) Is Nothing) Then
            Me.tableTable3.InitVars
        End If
        Me.tableTable61 = CType(MyBase.Tables("Table61"),Table61DataTable)
        If (Not (Me.tableTable61) Is Nothing) Then
            Me.tableTable61.InitVars
        End If
        Me.tableTable62 = CType(MyBase.Tables("Table62"),Table62DataTable)
        If (Not (Me.tableTable62) Is Nothing) Then
            Me.tableTable62.InitVars
        End If
        Me.tableTable11 = CType(MyBase.Tables("Table11"),Table11DataTable)
        If (Not (Me.tableTable11) Is Nothing) Then
            Me.tableTable11.InitVars
        End If
        Me.tableTable13 = CType(MyBase.Tables("Table13"),Table13DataTable)
        If (Not (Me.tableTable13) Is Nothing) Then
            Me.tableTable13.InitVars
        End If
        Me.tableTable21 = CType(MyBase.Tables("Table21"),Table21DataTable)
        If (Not (Me.tableTable21) Is Nothing) Then
            Me.tableTable21.InitVars
        End If
        Me.table_Table21_1 = CType(MyBase.Tables("Table21-1"),_Table21_1DataTable)
        If (Not (Me.table_Table21_1) Is Nothing) Then
            Me.table_Table21_1.InitVars
        End If
        Me.table_Table21_2 = CType(MyBase.Tables("Table21-2"),_Table21_2DataTable)
        If (Not (Me.table_Table21_2) Is Nothing) Then
            Me.table_Table21_2.InitVars
        End If
        Me.tableTable22 = CType(MyBase.Tables("Table22"),Table22DataTable)
        If (Not (Me.tableTable22) Is Nothing) Then
            Me.tableTable22.InitVars
        End If
        Me.tableTable31 = CType(MyBase.Tables("Table31"),Table31DataTable)
        If (Not (Me.tableTable31) Is Nothing) Then
            Me.tableTable31.InitVars
        End If
        Me.tableTable32 = CType(MyBase.Tables("Table32"),Table32DataTable)
        If (Not (Me.tableTable32) Is Nothing) Then
            Me.tableTable32.InitVars
        End If
        Me.table_Table32_1 = CType(MyBase.Tables("Table32-1"),_Table32_1DataTable)
        If (Not (Me.table_Table32_1) Is Nothing) Then
            Me.table_Table32_1.InitVars
        End If
        Me.table_Table32_2 = CType(MyBase.Tables("Table32-2"),_Table32_2DataTable)
        If (Not (Me.table_Table32_2) Is Nothing) Then
            Me.table_Table32_2.InitVars
        End If
        Me.tableTable33 = CType(MyBase.Tables("Table33"),Table33DataTable)
        If (Not (Me.tableTable33) Is Nothing) Then
            Me.tableTable33.InitVars
        End If
        Me.tableTable34 = CType(MyBase.Tables("Table34"),Table34DataTable)
        If (Not (Me.tableTable34) Is Nothing) Then
            Me.tableTable34.InitVars
        End If
        Me.table_Table34_1 = CType(MyBase.Tables("Table34-1"),_Table34_1DataTable)
        If (Not (Me.table_Table34_1) Is Nothing) Then
            Me.table_Table34_1.InitVars
        End If
        Me.table_Table34_2 = CType(MyBase.Tables("Table34-2"),_Table34_2DataTable)
        If (Not (Me.table_Table34_2) Is Nothing) Then
            Me.table_Table34_2.InitVars
        End If
        Me.tableTable41 = CType(MyBase.Tables("Table41"),Table41DataTable)
        If (Not (Me.tableTable41) Is Nothing) Then
            Me.tableTable41.InitVars
        End If
        Me.tableTable42 = CType(MyBase.Tables("Table42"),Table42DataTable)
        If (Not (Me.tableTable42) Is Nothing) Then
            Me.tableTable42.InitVars
        End If
        Me.table_Table42_1 = CType(MyBase.Tables("Table42-1"),_Table42_1DataTable)
        If (Not (Me.table_Table42_1) Is Nothing) Then
            Me.table_Table42_1.InitVars
        End If
        Me.table_Table42_2 = CType(MyBase.Tables("Table42-2"),_Table42_2DataTable)
        If (Not (Me.table_Table42_2) Is Nothing) Then
            Me.table_Table42_2.InitVars
        End If
        Me.tableTable43 = CType(MyBase.Tables("Table43"),Table43DataTable)
        If (Not (Me.tableTable43) Is Nothing) Then
            Me.tableTable43.InitVars
        End If
        Me.tableTable44 = CType(MyBase.Tables("Table44"),Table44DataTable)
        If (Not (Me.tableTable44) Is Nothing) Then
            Me.tableTable44.InitVars
        End If
        Me.table_Table44_1 = CType(MyBase.Tables("Table44-1"),_Table44_1DataTable)
        If (Not (Me.table_Table44_1) Is Nothing) Then
            Me.table_Table44_1.InitVars
        End If
        Me.table_Table44_2 = CType(MyBase.Tables("Table44-2"),_Table44_2DataTable)
        If (Not (Me.table_Table44_2) Is Nothing) Then
            Me.table_Table44_2.InitVars
        End If
        Me.tableTable64 = CType(MyBase.Tables("Table64"),Table64DataTable)
        If (Not (Me.tableTable64) Is Nothing) Then
            Me.tableTable64.InitVars
        End If
        Me.tableTable66 = CType(MyBase.Tables("Table66"),Table66DataTable)
        If (Not (Me.tableTable66) Is Nothing) Then
            Me.tableTable66.InitVars
        End If
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class Table0DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("Table0")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
    End Class
    
    Partial Public Class Table12DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnDesigner1Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Name As Global.System.Data.DataColumn
        
        Private columnDesigner1Office As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner1OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner1Mail As Global.System.Data.DataColumn
        
        Private columnDesigner1Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Tel As Global.System.Data.DataColumn
        
        Private columnDesigner1Books As Global.System.Data.DataColumn
        
        Private columnDesigner2Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Name As Global.System.Data.DataColumn
        
        Private columnDesigner2Office As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner2OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner2Mail As Global.System.Data.DataColumn
        
        Private columnDesigner2Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Tel As Global.System.Data.DataColumn
        
        Private columnDesigner2Books As Global.System.Data.DataColumn
        
        Private columnDesigner3Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Name As Global.System.Data.DataColumn
        
        Private columnDesigner3Office As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner3OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner3Mail As Global.System.Data.DataColumn
        
        Private columnDesigner3Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Tel As Global.System.Data.DataColumn
        
        Private columnDesigner3Books As Global.System.Data.DataColumn
        
        Private columnDesigner4Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Name As Global.System.Data.DataColumn
        
        Private columnDesigner4Office As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner4OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner4Mail As Global.System.Data.DataColumn
        
        Private columnDesigner4Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Tel As Global.System.Data.DataColumn
        
        Private columnDesigner4Books As Global.System.Data.DataColumn
        
        Public Event Table12RowChanged As Table12RowChangeEventHandler
        
        Public Event Table12RowChanging As Table12RowChangeEventHandler
        
        Public Event Table12RowDeleted As Table12RowChangeEventHandler
        
        Public Event Table12RowDeleting As Table12RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table12")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
    End Class
    
    Partial Public Class _Table12_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnSiteAddress11 As Global.System.Data.DataColumn
        
        Private columnSiteAddress12 As Global.System.Data.DataColumn
        
        Private columnSiteAddress21 As Global.System.Data.DataColumn
        
        Private columnSiteAddress22 As Global.System.Data.DataColumn
        
        Private columnStructureNumber As Global.System.Data.DataColumn
        
        Private columnStructureKind As Global.System.Data.DataColumn
        
        Private columnStructureKindName As Global.System.Data.DataColumn
        
        Private columnStructureHeight As Global.System.Data.DataColumn
        
        Private columnStructureStructure As Global.System.Data.DataColumn
        
        Private columnStructureConst1 As Global.System.Data.DataColumn
        
        Private columnStructureConst2 As Global.System.Data.DataColumn
        
        Private columnStructureOther As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnSpecDate01Num As Global.System.Data.DataColumn
        
        Private columnSpecDate01Year As Global.System.Data.DataColumn
        
        Private columnSpecDate01Month As Global.System.Data.DataColumn
        
        Private columnSpecDate01Day As Global.System.Data.DataColumn
        
        Private columnSpecDate01Name As Global.System.Data.DataColumn
        
        Private columnSpecDate02Num As Global.System.Data.DataColumn
        
        Private columnSpecDate02Year As Global.System.Data.DataColumn
        
        Private columnSpecDate02Month As Global.System.Data.DataColumn
        
        Private columnSpecDate02Day As Global.System.Data.DataColumn
        
        Private columnSpecDate02Name As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table12-1")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property ConstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstName
            End Get
        End Property
        
        Friend ReadOnly Property ConstRegistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstRegist
            End Get
        End Property
        
        Friend ReadOnly Property ConstNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstNum
            End Get
        End Property
        
        Friend ReadOnly Property ConstOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property ConstMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstMail
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ConstTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstTel
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress11
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress12
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress21
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress22
            End Get
        End Property
        
        Friend ReadOnly Property StructureNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureNumber
            End Get
        End Property
        
        Friend ReadOnly Property StructureKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureKind
            End Get
        End Property
        
        Friend ReadOnly Property StructureKindNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureKindName
            End Get
        End Property
        
        Friend ReadOnly Property StructureHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureHeight
            End Get
        End Property
        
        Friend ReadOnly Property StructureStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureStructure
            End Get
        End Property
        
        Friend ReadOnly Property StructureConst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureConst1
            End Get
        End Property
        
        Friend ReadOnly Property StructureConst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureConst2
            End Get
        End Property
        
        Friend ReadOnly Property StructureOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureOther
            End Get
        End Property
        
        Friend ReadOnly Property StartDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateYear
            End Get
        End Property
        
        Friend ReadOnly Property StartDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property StartDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateDay
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateYear
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateDay
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Num
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Year
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Month
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Day
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Name
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Num
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Year
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Month
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Day
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Name
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table12_1Row
            Get
                Return CType(Me.Rows(index),_Table12_1Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnConstName = MyBase.Columns("ConstName")
            Me.columnConstRegist = MyBase.Columns("ConstRegist")
            Me.columnConstNum = MyBase.Columns("ConstNum")
            Me.columnConstOfficeName = MyBase.Columns("ConstOfficeName")
            Me.columnConstMail = MyBase.Columns("ConstMail")
            Me.columnConstAddress1 = MyBase.Columns("ConstAddress1")
            Me.columnConstAddress2 = MyBase.Columns("ConstAddress2")
            Me.columnConstTel = MyBase.Columns("ConstTel")
            Me.columnSiteAddress11 = MyBase.Columns("SiteAddress11")
            Me.columnSiteAddress12 = MyBase.Columns("SiteAddress12")
            Me.columnSiteAddress21 = MyBase.Columns("SiteAddress21")
            Me.columnSiteAddress22 = MyBase.Columns("SiteAddress22")
            Me.columnStructureNumber = MyBase.Columns("StructureNumber")
            Me.columnStructureKind = MyBase.Columns("StructureKind")
            Me.columnStructureKindName = MyBase.Columns("StructureKindName")
            Me.columnStructureHeight = MyBase.Columns("StructureHeight")
            Me.columnStructureStructure = MyBase.Columns("StructureStructure")
            Me.columnStructureConst1 = MyBase.Columns("StructureConst1")
            Me.columnStructureConst2 = MyBase.Columns("StructureConst2")
            Me.columnStructureOther = MyBase.Columns("StructureOther")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnSpecDate01Num = MyBase.Columns("SpecDate01Num")
            Me.columnSpecDate01Year = MyBase.Columns("SpecDate01Year")
            Me.columnSpecDate01Month = MyBase.Columns("SpecDate01Month")
            Me.columnSpecDate01Day = MyBase.Columns("SpecDate01Day")
            Me.columnSpecDate01Name = MyBase.Columns("SpecDate01Name")
            Me.columnSpecDate02Num = MyBase.Columns("SpecDate02Num")
            Me.columnSpecDate02Year = MyBase.Columns("SpecDate02Year")
            Me.columnSpecDate02Month = MyBase.Columns("SpecDate02Month")
            Me.columnSpecDate02Day = MyBase.Columns("SpecDate02Day")
            Me.columnSpecDate02Name = MyBase.Columns("SpecDate02Name")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnConstName = New Global.System.Data.DataColumn("ConstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstName)
            Me.columnConstRegist = New Global.System.Data.DataColumn("ConstRegist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstRegist)
            Me.columnConstNum = New Global.System.Data.DataColumn("ConstNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstNum)
            Me.columnConstOfficeName = New Global.System.Data.DataColumn("ConstOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstOfficeName)
            Me.columnConstMail = New Global.System.Data.DataColumn("ConstMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstMail)
            Me.columnConstAddress1 = New Global.System.Data.DataColumn("ConstAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress1)
            Me.columnConstAddress2 = New Global.System.Data.DataColumn("ConstAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress2)
            Me.columnConstTel = New Global.System.Data.DataColumn("ConstTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstTel)
            Me.columnSiteAddress11 = New Global.System.Data.DataColumn("SiteAddress11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress11)
            Me.columnSiteAddress12 = New Global.System.Data.DataColumn("SiteAddress12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress12)
            Me.columnSiteAddress21 = New Global.System.Data.DataColumn("SiteAddress21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress21)
            Me.columnSiteAddress22 = New Global.System.Data.DataColumn("SiteAddress22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress22)
            Me.columnStructureNumber = New Global.System.Data.DataColumn("StructureNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureNumber)
            Me.columnStructureKind = New Global.System.Data.DataColumn("StructureKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureKind)
            Me.columnStructureKindName = New Global.System.Data.DataColumn("StructureKindName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureKindName)
            Me.columnStructureHeight = New Global.System.Data.DataColumn("StructureHeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureHeight)
            Me.columnStructureStructure = New Global.System.Data.DataColumn("StructureStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureStructure)
            Me.columnStructureConst1 = New Global.System.Data.DataColumn("StructureConst1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureConst1)
            Me.columnStructureConst2 = New Global.System.Data.DataColumn("StructureConst2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureConst2)
            Me.columnStructureOther = New Global.System.Data.DataColumn("StructureOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureOther)
            Me.columnStartDateYear = New Global.System.Data.DataColumn("StartDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateYear)
            Me.columnStartDateMonth = New Global.System.Data.DataColumn("StartDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateMonth)
            Me.columnStartDateDay = New Global.System.Data.DataColumn("StartDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateDay)
            Me.columnCompletDateYear = New Global.System.Data.DataColumn("CompletDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateYear)
            Me.columnCompletDateMonth = New Global.System.Data.DataColumn("CompletDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateMonth)
            Me.columnCompletDateDay = New Global.System.Data.DataColumn("CompletDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateDay)
            Me.columnSpecDate01Num = New Global.System.Data.DataColumn("SpecDate01Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Num)
            Me.columnSpecDate01Year = New Global.System.Data.DataColumn("SpecDate01Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Year)
            Me.columnSpecDate01Month = New Global.System.Data.DataColumn("SpecDate01Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Month)
            Me.columnSpecDate01Day = New Global.System.Data.DataColumn("SpecDate01Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Day)
            Me.columnSpecDate01Name = New Global.System.Data.DataColumn("SpecDate01Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate01Name)
            Me.columnSpecDate02Num = New Global.System.Data.DataColumn("SpecDate02Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Num)
            Me.columnSpecDate02Year = New Global.System.Data.DataColumn("SpecDate02Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Year)
            Me.columnSpecDate02Month = New Global.System.Data.DataColumn("SpecDate02Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Month)
            Me.columnSpecDate02Day = New Global.System.Data.DataColumn("SpecDate02Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Day)
            Me.columnSpecDate02Name = New Global.System.Data.DataColumn("SpecDate02Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecDate02Name)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table12_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table12_1Row)
        End Function
    End Class
    
    Partial Public Class Table14DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnDesigner1Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Name As Global.System.Data.DataColumn
        
        Private columnDesigner1Office As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner1OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner1Mail As Global.System.Data.DataColumn
        
        Private columnDesigner1Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Tel As Global.System.Data.DataColumn
        
        Private columnDesigner1Books As Global.System.Data.DataColumn
        
        Private columnDesigner2Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Name As Global.System.Data.DataColumn
        
        Private columnDesigner2Office As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner2OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner2Mail As Global.System.Data.DataColumn
        
        Private columnDesigner2Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Tel As Global.System.Data.DataColumn
        
        Private columnDesigner2Books As Global.System.Data.DataColumn
        
        Private columnDesigner3Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Name As Global.System.Data.DataColumn
        
        Private columnDesigner3Office As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner3OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner3Mail As Global.System.Data.DataColumn
        
        Private columnDesigner3Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Tel As Global.System.Data.DataColumn
        
        Private columnDesigner3Books As Global.System.Data.DataColumn
        
        Private columnDesigner4Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Name As Global.System.Data.DataColumn
        
        Private columnDesigner4Office As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner4OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner4Mail As Global.System.Data.DataColumn
        
        Private columnDesigner4Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Tel As Global.System.Data.DataColumn
        
        Private columnDesigner4Books As Global.System.Data.DataColumn
        
        Public Event Table14RowChanged As Table14RowChangeEventHandler
        
        Public Event Table14RowChanging As Table14RowChangeEventHandler
        
        Public Event Table14RowDeleted As Table14RowChangeEventHandler
        
        Public Event Table14RowDeleting As Table14RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table14")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property
        
        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property
        
        Friend ReadOnly Property Designer1QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer1OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer1MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer1BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer2QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer2OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer2MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer2BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer3QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer3OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer4QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer4OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Address1
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table14Row
            Get
                Return CType(Me.Rows(index),Table14Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    Partial Public Class _Table14_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnSiteAddress11 As Global.System.Data.DataColumn
        
        Private columnSiteAddress12 As Global.System.Data.DataColumn
        
        Private columnSiteAddress21 As Global.System.Data.DataColumn
        
        Private columnSiteAddress22 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse As Global.System.Data.DataColumn
        
        Private columnSiteAreaOtherAddress As Global.System.Data.DataColumn
        
        Private columnStructureClass As Global.System.Data.DataColumn
        
        Private columnStructureClassName As Global.System.Data.DataColumn
        
        Private columnStructureHeight As Global.System.Data.DataColumn
        
        Private columnStructureConst1 As Global.System.Data.DataColumn
        
        Private columnStructureConst2 As Global.System.Data.DataColumn
        
        Private columnStructureArea1 As Global.System.Data.DataColumn
        
        Private columnStructureArea2 As Global.System.Data.DataColumn
        
        Private columnStructureNum1 As Global.System.Data.DataColumn
        
        Private columnStructureNum2 As Global.System.Data.DataColumn
        
        Private columnStructureOther As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnSpecDate01Num As Global.System.Data.DataColumn
        
        Private columnSpecDate01Year As Global.System.Data.DataColumn
        
        Private columnSpecDate01Month As Global.System.Data.DataColumn
        
        Private columnSpecDate01Day As Global.System.Data.DataColumn
        
        Private columnSpecDate01Name As Global.System.Data.DataColumn
        
        Private columnSpecDate02Num As Global.System.Data.DataColumn
        
        Private columnSpecDate02Year As Global.System.Data.DataColumn
        
        Private columnSpecDate02Month As Global.System.Data.DataColumn
        
        Private columnSpecDate02Day As Global.System.Data.DataColumn
        
        Private columnSpecDate02Name As Global.System.Data.DataColumn
        
        Private columnPermission As Global.System.Data.DataColumn
        
        Public Event _Table14_1RowChanged As _Table14_1RowChangeEventHandler
        
        Public Event _Table14_1RowChanging As _Table14_1RowChangeEventHandler
        
        Public Event _Table14_1RowDeleted As _Table14_1RowChangeEventHandler
        
        Public Event _Table14_1RowDeleting As _Table14_1RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table14-1")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property ConstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstName
            End Get
        End Property
        
        Friend ReadOnly Property ConstRegistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstRegist
            End Get
        End Property
        
        Friend ReadOnly Property ConstNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstNum
            End Get
        End Property
        
        Friend ReadOnly Property ConstOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstOfficeName
            End Get
        End Property
    End Class
    
    Partial Public Class Table51DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("Table51")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table51Row
            Get
                Return CType(Me.Rows(index),Table51Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnConstMail = MyBase.Columns("ConstMail")
            Me.columnConstAddress1 = MyBase.Columns("ConstAddress1")
            Me.columnConstAddress2 = MyBase.Columns("ConstAddress2")
            Me.columnConstName = MyBase.Columns("ConstName")
            Me.columnConstTel = MyBase.Columns("ConstTel")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnConstMail = New Global.System.Data.DataColumn("ConstMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstMail)
            Me.columnConstAddress1 = New Global.System.Data.DataColumn("ConstAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress1)
            Me.columnConstAddress2 = New Global.System.Data.DataColumn("ConstAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress2)
            Me.columnConstName = New Global.System.Data.DataColumn("ConstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstName)
            Me.columnConstTel = New Global.System.Data.DataColumn("ConstTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstTel)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table51Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table51Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table51Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable51 As Table51DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable51 = CType(Me.Table,Table51DataTable)
        End Sub
    End Class
    
    Partial Public Class Table65DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnDesigner1Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Name As Global.System.Data.DataColumn
        
        Private columnDesigner1Office As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner1OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner1Mail As Global.System.Data.DataColumn
        
        Private columnDesigner1Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Tel As Global.System.Data.DataColumn
        
        Private columnDesigner1Books As Global.System.Data.DataColumn
        
        Private columnDesigner2Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Name As Global.System.Data.DataColumn
        
        Private columnDesigner2Office As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner2OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner2Mail As Global.System.Data.DataColumn
        
        Private columnDesigner2Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Tel As Global.System.Data.DataColumn
        
        Private columnDesigner2Books As Global.System.Data.DataColumn
        
        Private columnDesigner3Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Name As Global.System.Data.DataColumn
        
        Private columnDesigner3Office As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner3OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner3Mail As Global.System.Data.DataColumn
        
        Private columnDesigner3Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Tel As Global.System.Data.DataColumn
        
        Private columnDesigner3Books As Global.System.Data.DataColumn
        
        Private columnDesigner4Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Name As Global.System.Data.DataColumn
        
        Private columnDesigner4Office As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner4OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner4Mail As Global.System.Data.DataColumn
        
        Private columnDesigner4Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Tel As Global.System.Data.DataColumn
        
        Private columnDesigner4Books As Global.System.Data.DataColumn
        
        Public Event Table65RowChanged As Table65RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table65")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
    End Class
    
    Partial Public Class Table67DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnDesigner1Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Name As Global.System.Data.DataColumn
        
        Private columnDesigner1Office As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner1OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner1Mail As Global.System.Data.DataColumn
        
        Private columnDesigner1Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Tel As Global.System.Data.DataColumn
        
        Private columnDesigner1Books As Global.System.Data.DataColumn
        
        Private columnDesigner2Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Name As Global.System.Data.DataColumn
        
        Private columnDesigner2Office As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner2OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner2Mail As Global.System.Data.DataColumn
        
        Private columnDesigner2Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Tel As Global.System.Data.DataColumn
        
        Private columnDesigner2Books As Global.System.Data.DataColumn
        
        Private columnDesigner3Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Name As Global.System.Data.DataColumn
        
        Private columnDesigner3Office As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner3OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner3Mail As Global.System.Data.DataColumn
        
        Private columnDesigner3Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Tel As Global.System.Data.DataColumn
        
        Private columnDesigner3Books As Global.System.Data.DataColumn
        
        Private columnDesigner4Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Name As Global.System.Data.DataColumn
        
        Private columnDesigner4Office As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner4OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner4Mail As Global.System.Data.DataColumn
        
        Private columnDesigner4Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Tel As Global.System.Data.DataColumn
        
        Private columnDesigner4Books As Global.System.Data.DataColumn
        
        Public Event Table67RowChanged As Table67RowChangeEventHandler
        
        Public Event Table67RowChanging As Table67RowChangeEventHandler
        
        Public Event Table67RowDeleted As Table67RowChangeEventHandler
        
        Public Event Table67RowDeleting As Table67RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table67")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property
        
        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property
        
        Friend ReadOnly Property Designer1QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer1OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer1MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer1BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer2QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer2OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer2MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer2BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer3QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer3OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer4QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer4OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Address1
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table67Row
            Get
                Return CType(Me.Rows(index),Table67Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    Partial Public Class _Table67_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnInstallationAddress1 As Global.System.Data.DataColumn
        
        Private columnInstallationAddress2 As Global.System.Data.DataColumn
        
        Private columnInstallationKana As Global.System.Data.DataColumn
        
        Private columnInstallationName As Global.System.Data.DataColumn
        
        Private columnInstallationUse As Global.System.Data.DataColumn
        
        Private columnEquipmentNote As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnSpecDate01Num As Global.System.Data.DataColumn
        
        Private columnSpecDate01Year As Global.System.Data.DataColumn
        
        Private columnSpecDate01Month As Global.System.Data.DataColumn
        
        Private columnSpecDate01Day As Global.System.Data.DataColumn
        
        Private columnSpecDate01Name As Global.System.Data.DataColumn
        
        Private columnSpecDate02Num As Global.System.Data.DataColumn
        
        Private columnSpecDate02Year As Global.System.Data.DataColumn
        
        Private columnSpecDate02Month As Global.System.Data.DataColumn
        
        Private columnSpecDate02Day As Global.System.Data.DataColumn
        
        Private columnSpecDate02Name As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event _Table67_1RowChanged As _Table67_1RowChangeEventHandler
        
        Public Event _Table67_1RowChanging As _Table67_1RowChangeEventHandler
        
        Public Event _Table67_1RowDeleted As _Table67_1RowChangeEventHandler
        
        Public Event _Table67_1RowDeleting As _Table67_1RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table67-1")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property ConstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstName
            End Get
        End Property
        
        Friend ReadOnly Property ConstRegistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstRegist
            End Get
        End Property
        
        Friend ReadOnly Property ConstNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstNum
            End Get
        End Property
        
        Friend ReadOnly Property ConstOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property ConstMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstMail
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ConstTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstTel
            End Get
        End Property
        
        Friend ReadOnly Property InstallationAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationAddress1
            End Get
        End Property
    End Class
    
    Partial Public Class Table90DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnConsignment1 As Global.System.Data.DataColumn
        
        Private columnConsignment2 As Global.System.Data.DataColumn
        
        Private columnConsignment3 As Global.System.Data.DataColumn
        
        Private columnConsignment4 As Global.System.Data.DataColumn
        
        Private columnConsignment5 As Global.System.Data.DataColumn
        
        Private columnConsignment6 As Global.System.Data.DataColumn
        
        Private columnConsignment7 As Global.System.Data.DataColumn
        
        Private columnCreateYear As Global.System.Data.DataColumn
        
        Private columnCreateMonth As Global.System.Data.DataColumn
        
        Private columnCreateDay As Global.System.Data.DataColumn
        
        Private columnConsignmentAddress1 As Global.System.Data.DataColumn
        
        Private columnConsignmentAddress2 As Global.System.Data.DataColumn
        
        Private columnConsignmentName As Global.System.Data.DataColumn
        
        Private columnPrintFlag As Global.System.Data.DataColumn
        
        Public Event Table90RowChanged As Table90RowChangeEventHandler
        
        Public Event Table90RowChanging As Table90RowChangeEventHandler
        
        Public Event Table90RowDeleted As Table90RowChangeEventHandler
        
        Public Event Table90RowDeleting As Table90RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table90")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property
        
        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property
        
        Friend ReadOnly Property Address0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0101
            End Get
        End Property
        
        Friend ReadOnly Property Address0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0102
            End Get
        End Property
        
        Friend ReadOnly Property Consignment1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment1
            End Get
        End Property
        
        Friend ReadOnly Property Consignment2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment2
            End Get
        End Property
        
        Friend ReadOnly Property Consignment3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment3
            End Get
        End Property
        
        Friend ReadOnly Property Consignment4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment4
            End Get
        End Property
        
        Friend ReadOnly Property Consignment5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment5
            End Get
        End Property
        
        Friend ReadOnly Property Consignment6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment6
            End Get
        End Property
        
        Friend ReadOnly Property Consignment7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment7
            End Get
        End Property
        
        Friend ReadOnly Property CreateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateYear
            End Get
        End Property
        
        Friend ReadOnly Property CreateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateMonth
            End Get
        End Property
        
        Friend ReadOnly Property CreateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDay
            End Get
        End Property
        
        Friend ReadOnly Property ConsignmentAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignmentAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ConsignmentAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignmentAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ConsignmentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignmentName
            End Get
        End Property
        
        Friend ReadOnly Property PrintFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintFlag
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table90Row
            Get
                Return CType(Me.Rows(index),Table90Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnRepreName = MyBase.Columns("RepreName")
            Me.columnRepreQuolification = MyBase.Columns("RepreQuolification")
            Me.columnRepreRegist1 = MyBase.Columns("RepreRegist1")
            Me.columnRepreNum1 = MyBase.Columns("RepreNum1")
            Me.columnRepreOffice = MyBase.Columns("RepreOffice")
            Me.columnRepreRegist2 = MyBase.Columns("RepreRegist2")
            Me.columnRepreNum2 = MyBase.Columns("RepreNum2")
            Me.columnRepreOfficeName = MyBase.Columns("RepreOfficeName")
            Me.columnRepreMail = MyBase.Columns("RepreMail")
            Me.columnRepreAddress1 = MyBase.Columns("RepreAddress1")
            Me.columnRepreAddress2 = MyBase.Columns("RepreAddress2")
            Me.columnRepreTel = MyBase.Columns("RepreTel")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnConsignment1 = MyBase.Columns("Consignment1")
            Me.columnConsignment2 = MyBase.Columns("Consignment2")
            Me.columnConsignment3 = MyBase.Columns("Consignment3")
            Me.columnConsignment4 = MyBase.Columns("Consignment4")
            Me.columnConsignment5 = MyBase.Columns("Consignment5")
            Me.columnConsignment6 = MyBase.Columns("Consignment6")
            Me.columnConsignment7 = MyBase.Columns("Consignment7")
            Me.columnCreateYear = MyBase.Columns("CreateYear")
            Me.columnCreateMonth = MyBase.Columns("CreateMonth")
            Me.columnCreateDay = MyBase.Columns("CreateDay")
            Me.columnConsignmentAddress1 = MyBase.Columns("ConsignmentAddress1")
            Me.columnConsignmentAddress2 = MyBase.Columns("ConsignmentAddress2")
            Me.columnConsignmentName = MyBase.Columns("ConsignmentName")
            Me.columnPrintFlag = MyBase.Columns("PrintFlag")
        End Sub
    End Class
    
    Partial Public Class Table5DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("Table5")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property NumbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumb
            End Get
        End Property
        
        Friend ReadOnly Property FloorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloor
            End Get
        End Property
        
        Friend ReadOnly Property DiameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiameter
            End Get
        End Property
        
        Friend ReadOnly Property VdistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVdistance
            End Get
        End Property
        
        Friend ReadOnly Property FloorHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorHeight
            End Get
        End Property
        
        Friend ReadOnly Property CeilingHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCeilingHeight
            End Get
        End Property
        
        Friend ReadOnly Property UseClass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass1
            End Get
        End Property
        
        Friend ReadOnly Property UseName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName1
            End Get
        End Property
        
        Friend ReadOnly Property UseArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArea1
            End Get
        End Property
        
        Friend ReadOnly Property UseClass2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass2
            End Get
        End Property
        
        Friend ReadOnly Property UseName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName2
            End Get
        End Property
        
        Friend ReadOnly Property UseArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArea2
            End Get
        End Property
        
        Friend ReadOnly Property UseClass3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass3
            End Get
        End Property
        
        Friend ReadOnly Property UseName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName3
            End Get
        End Property
        
        Friend ReadOnly Property UseArea3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArea3
            End Get
        End Property
        
        Friend ReadOnly Property UseClass4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass4
            End Get
        End Property
        
        Friend ReadOnly Property UseName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName4
            End Get
        End Property
        
        Friend ReadOnly Property UseArea4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArea4
            End Get
        End Property
        
        Friend ReadOnly Property UseClass5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass5
            End Get
        End Property
        
        Friend ReadOnly Property UseName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName5
            End Get
        End Property
        
        Friend ReadOnly Property UseArea5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArea5
            End Get
        End Property
        
        Friend ReadOnly Property UseClass6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass6
            End Get
        End Property
        
        Friend ReadOnly Property UseName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName6
            End Get
        End Property
        
        Friend ReadOnly Property UseArea6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArea6
            End Get
        End Property
        
        Friend ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table5Row
            Get
                Return CType(Me.Rows(index),Table5Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnNumb = MyBase.Columns("Numb")
            Me.columnFloor = MyBase.Columns("Floor")
            Me.columnDiameter = MyBase.Columns("Diameter")
            Me.columnVdistance = MyBase.Columns("Vdistance")
            Me.columnFloorHeight = MyBase.Columns("FloorHeight")
            Me.columnCeilingHeight = MyBase.Columns("CeilingHeight")
            Me.columnUseClass1 = MyBase.Columns("UseClass1")
            Me.columnUseName1 = MyBase.Columns("UseName1")
            Me.columnUseArea1 = MyBase.Columns("UseArea1")
            Me.columnUseClass2 = MyBase.Columns("UseClass2")
            Me.columnUseName2 = MyBase.Columns("UseName2")
            Me.columnUseArea2 = MyBase.Columns("UseArea2")
            Me.columnUseClass3 = MyBase.Columns("UseClass3")
            Me.columnUseName3 = MyBase.Columns("UseName3")
            Me.columnUseArea3 = MyBase.Columns("UseArea3")
            Me.columnUseClass4 = MyBase.Columns("UseClass4")
            Me.columnUseName4 = MyBase.Columns("UseName4")
            Me.columnUseArea4 = MyBase.Columns("UseArea4")
            Me.columnUseClass5 = MyBase.Columns("UseClass5")
            Me.columnUseName5 = MyBase.Columns("UseName5")
            Me.columnUseArea5 = MyBase.Columns("UseArea5")
            Me.columnUseClass6 = MyBase.Columns("UseClass6")
            Me.columnUseName6 = MyBase.Columns("UseName6")
            Me.columnUseArea6 = MyBase.Columns("UseArea6")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
    End Class
    
    Partial Public Class Table4DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnUseClass1 As Global.System.Data.DataColumn
        
        Private columnUseName1 As Global.System.Data.DataColumn
        
        Private columnUseClass2 As Global.System.Data.DataColumn
        
        Private columnUseName2 As Global.System.Data.DataColumn
        
        Private columnUseClass3 As Global.System.Data.DataColumn
        
        Private columnUseName3 As Global.System.Data.DataColumn
        
        Private columnUseClass4 As Global.System.Data.DataColumn
        
        Private columnUseName4 As Global.System.Data.DataColumn
        
        Private columnUseClass5 As Global.System.Data.DataColumn
        
        Private columnUseName5 As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnStructure1 As Global.System.Data.DataColumn
        
        Private columnStructure2 As Global.System.Data.DataColumn
        
        Private columnFireResist As Global.System.Data.DataColumn
        
        Private columnLayerNumb1 As Global.System.Data.DataColumn
        
        Private columnLayerNumb2 As Global.System.Data.DataColumn
        
        Private columnLayerNumb3 As Global.System.Data.DataColumn
        
        Private columnLayerNumb4 As Global.System.Data.DataColumn
        
        Private columnHeightMax As Global.System.Data.DataColumn
        
        Private columnHeightEavesMax As Global.System.Data.DataColumn
        
        Private columnEquipmentKind1 As Global.System.Data.DataColumn
        
        Private columnEquipmentKind2 As Global.System.Data.DataColumn
        
        Private columnCheckExistence As Global.System.Data.DataColumn
        
        Private columnCheckExistenceClass As Global.System.Data.DataColumn
        
        Private columnCheckExistenceNum1 As Global.System.Data.DataColumn
        
        Private columnCheckExistenceNum2 As Global.System.Data.DataColumn
        
        Private columnFloorArea0101 As Global.System.Data.DataColumn
        
        Private columnFloorArea0102 As Global.System.Data.DataColumn
        
        Private columnFloorArea0103 As Global.System.Data.DataColumn
        
        Private columnFloorArea0201 As Global.System.Data.DataColumn
        
        Private columnFloorArea0202 As Global.System.Data.DataColumn
        
        Private columnFloorArea0203 As Global.System.Data.DataColumn
        
        Private columnFloorArea0301 As Global.System.Data.DataColumn
        
        Private columnFloorArea0302 As Global.System.Data.DataColumn
        
        Private columnFloorArea0303 As Global.System.Data.DataColumn
        
        Private columnFloorArea0401 As Global.System.Data.DataColumn
        
        Private columnFloorArea0402 As Global.System.Data.DataColumn
        
        Private columnFloorArea0403 As Global.System.Data.DataColumn
        
        Private columnFloorArea0501 As Global.System.Data.DataColumn
        
        Private columnFloorArea0502 As Global.System.Data.DataColumn
        
        Private columnFloorArea0503 As Global.System.Data.DataColumn
        
        Private columnFloorArea0601 As Global.System.Data.DataColumn
        
        Private columnFloorArea0602 As Global.System.Data.DataColumn
        
        Private columnFloorArea0603 As Global.System.Data.DataColumn
        
        Private columnFloorArea0701 As Global.System.Data.DataColumn
        
        Private columnFloorArea0702 As Global.System.Data.DataColumn
        
        Private columnFloorArea0703 As Global.System.Data.DataColumn
        
        Private columnFloorArea0801 As Global.System.Data.DataColumn
        
        Private columnFloorArea0802 As Global.System.Data.DataColumn
        
        Private columnFloorArea0803 As Global.System.Data.DataColumn
        
        Private columnFloorArea0901 As Global.System.Data.DataColumn
        
        Private columnFloorArea0902 As Global.System.Data.DataColumn
        
        Private columnFloorArea0903 As Global.System.Data.DataColumn
        
        Private columnFloorArea1001 As Global.System.Data.DataColumn
        
        Private columnFloorArea1002 As Global.System.Data.DataColumn
        
        Private columnFloorArea1003 As Global.System.Data.DataColumn
        
        Private columnRoof As Global.System.Data.DataColumn
        
        Private columnWall As Global.System.Data.DataColumn
        
        Private columnEaves As Global.System.Data.DataColumn
        
        Private columnFloorHeight As Global.System.Data.DataColumn
        
        Private columnRestRoom As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event Table4RowChanged As Table4RowChangeEventHandler
        
        Public Event Table4RowChanging As Table4RowChangeEventHandler
        
        Public Event Table4RowDeleted As Table4RowChangeEventHandler
        
        Public Event Table4RowDeleting As Table4RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table4")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        Friend ReadOnly Property UseClass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass1
            End Get
        End Property
        
        Friend ReadOnly Property UseName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName1
            End Get
        End Property
        
        Friend ReadOnly Property UseClass2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass2
            End Get
        End Property
        
        Friend ReadOnly Property UseName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName2
            End Get
        End Property
        
        Friend ReadOnly Property UseClass3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass3
            End Get
        End Property
        
        Friend ReadOnly Property UseName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName3
            End Get
        End Property
        
        Friend ReadOnly Property UseClass4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass4
            End Get
        End Property
        
        Friend ReadOnly Property UseName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName4
            End Get
        End Property
        
        Friend ReadOnly Property UseClass5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClass5
            End Get
        End Property
        
        Friend ReadOnly Property UseName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseName5
            End Get
        End Property
        
        Friend ReadOnly Property ConstClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstClass
            End Get
        End Property
        
        Friend ReadOnly Property Structure1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructure1
            End Get
        End Property
        
        Friend ReadOnly Property Structure2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructure2
            End Get
        End Property
        
        Friend ReadOnly Property FireResistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFireResist
            End Get
        End Property
        
        Friend ReadOnly Property LayerNumb1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerNumb1
            End Get
        End Property
        
        Friend ReadOnly Property LayerNumb2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerNumb2
            End Get
        End Property
        
        Friend ReadOnly Property LayerNumb3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerNumb3
            End Get
        End Property
        
        Friend ReadOnly Property LayerNumb4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerNumb4
            End Get
        End Property
        
        Friend ReadOnly Property HeightMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightMax
            End Get
        End Property
        
        Friend ReadOnly Property HeightEavesMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightEavesMax
            End Get
        End Property
        
        Friend ReadOnly Property EquipmentKind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentKind1
            End Get
        End Property
        
        Friend ReadOnly Property EquipmentKind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentKind2
            End Get
        End Property
        
        Friend ReadOnly Property CheckExistenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckExistence
            End Get
        End Property
        
        Friend ReadOnly Property CheckExistenceClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckExistenceClass
            End Get
        End Property
        
        Friend ReadOnly Property CheckExistenceNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckExistenceNum1
            End Get
        End Property
        
        Friend ReadOnly Property CheckExistenceNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckExistenceNum2
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0201
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0301Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0301
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0401Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0401
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0501Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0501
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0502Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0502
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0503Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0503
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0601Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0601
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0602Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0602
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0603Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0603
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0701Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0701
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0702Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0702
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0703Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0703
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0801Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0801
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0802
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0803Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0803
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0901Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0901
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0902Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0902
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea0903Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea0903
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1001
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1002
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1003
            End Get
        End Property
        
        Friend ReadOnly Property RoofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoof
            End Get
        End Property
        
        Friend ReadOnly Property WallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWall
            End Get
        End Property
        
        Friend ReadOnly Property EavesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEaves
            End Get
        End Property
        
        Friend ReadOnly Property FloorHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorHeight
            End Get
        End Property
        
        Friend ReadOnly Property RestRoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestRoom
            End Get
        End Property
        
        Friend ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table4Row
            Get
                Return CType(Me.Rows(index),Table4Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnUseClass1 = MyBase.Columns("UseClass1")
            Me.columnUseName1 = MyBase.Columns("UseName1")
            Me.columnUseClass2 = MyBase.Columns("UseClass2")
            Me.columnUseName2 = MyBase.Columns("UseName2")
            Me.columnUseClass3 = MyBase.Columns("UseClass3")
            Me.columnUseName3 = MyBase.Columns("UseName3")
            Me.columnUseClass4 = MyBase.Columns("UseClass4")
            Me.columnUseName4 = MyBase.Columns("UseName4")
            Me.columnUseClass5 = MyBase.Columns("UseClass5")
            Me.columnUseName5 = MyBase.Columns("UseName5")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnStructure1 = MyBase.Columns("Structure1")
            Me.columnStructure2 = MyBase.Columns("Structure2")
            Me.columnFireResist = MyBase.Columns("FireResist")
            Me.columnLayerNumb1 = MyBase.Columns("LayerNumb1")
            Me.columnLayerNumb2 = MyBase.Columns("LayerNumb2")
            Me.columnLayerNumb3 = MyBase.Columns("LayerNumb3")
            Me.columnLayerNumb4 = MyBase.Columns("LayerNumb4")
            Me.columnHeightMax = MyBase.Columns("HeightMax")
            Me.columnHeightEavesMax = MyBase.Columns("HeightEavesMax")
            Me.columnEquipmentKind1 = MyBase.Columns("EquipmentKind1")
            Me.columnEquipmentKind2 = MyBase.Columns("EquipmentKind2")
            Me.columnCheckExistence = MyBase.Columns("CheckExistence")
            Me.columnCheckExistenceClass = MyBase.Columns("CheckExistenceClass")
            Me.columnCheckExistenceNum1 = MyBase.Columns("CheckExistenceNum1")
            Me.columnCheckExistenceNum2 = MyBase.Columns("CheckExistenceNum2")
            Me.columnFloorArea0101 = MyBase.Columns("FloorArea0101")
            Me.columnFloorArea0102 = MyBase.Columns("FloorArea0102")
            Me.columnFloorArea0103 = MyBase.Columns("FloorArea0103")
            Me.columnFloorArea0201 = MyBase.Columns("FloorArea0201")
            Me.columnFloorArea0202 = MyBase.Columns("FloorArea0202")
            Me.columnFloorArea0203 = MyBase.Columns("FloorArea0203")
            Me.columnFloorArea0301 = MyBase.Columns("FloorArea0301")
            Me.columnFloorArea0302 = MyBase.Columns("FloorArea0302")
            Me.columnFloorArea0303 = MyBase.Columns("FloorArea0303")
            Me.columnFloorArea0401 = MyBase.Columns("FloorArea0401")
            Me.columnFloorArea0402 = MyBase.Columns("FloorArea0402")
            Me.columnFloorArea0403 = MyBase.Columns("FloorArea0403")
            Me.columnFloorArea0501 = MyBase.Columns("FloorArea0501")
            Me.columnFloorArea0502 = MyBase.Columns("FloorArea0502")
            Me.columnFloorArea0503 = MyBase.Columns("FloorArea0503")
            Me.columnFloorArea0601 = MyBase.Columns("FloorArea0601")
            Me.columnFloorArea0602 = MyBase.Columns("FloorArea0602")
            Me.columnFloorArea0603 = MyBase.Columns("FloorArea0603")
            Me.columnFloorArea0701 = MyBase.Columns("FloorArea0701")
            Me.columnFloorArea0702 = MyBase.Columns("FloorArea0702")
            Me.columnFloorArea0703 = MyBase.Columns("FloorArea0703")
            Me.columnFloorArea0801 = MyBase.Columns("FloorArea0801")
            Me.columnFloorArea0802 = MyBase.Columns("FloorArea0802")
            Me.columnFloorArea0803 = MyBase.Columns("FloorArea0803")
            Me.columnFloorArea0901 = MyBase.Columns("FloorArea0901")
            Me.columnFloorArea0902 = MyBase.Columns("FloorArea0902")
            Me.columnFloorArea0903 = MyBase.Columns("FloorArea0903")
            Me.columnFloorArea1001 = MyBase.Columns("FloorArea1001")
            Me.columnFloorArea1002 = MyBase.Columns("FloorArea1002")
            Me.columnFloorArea1003 = MyBase.Columns("FloorArea1003")
            Me.columnRoof = MyBase.Columns("Roof")
            Me.columnWall = MyBase.Columns("Wall")
            Me.columnEaves = MyBase.Columns("Eaves")
            Me.columnFloorHeight = MyBase.Columns("FloorHeight")
            Me.columnRestRoom = MyBase.Columns("RestRoom")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
    End Class
    
    Partial Public Class Table71DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnLaw10 As Global.System.Data.DataColumn
        
        Private columnLaw11 As Global.System.Data.DataColumn
        
        Private columnLaw20 As Global.System.Data.DataColumn
        
        Private columnLaw21 As Global.System.Data.DataColumn
        
        Private columnLaw30 As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnApplicantKana As Global.System.Data.DataColumn
        
        Private columnApplicantName As Global.System.Data.DataColumn
        
        Private columnApplicantMail As Global.System.Data.DataColumn
        
        Private columnApplicantAddress1 As Global.System.Data.DataColumn
        
        Private columnApplicantAddress2 As Global.System.Data.DataColumn
        
        Private columnApplicantTel As Global.System.Data.DataColumn
        
        Private columnDesignerQuolification As Global.System.Data.DataColumn
        
        Private columnDesignerRegist1 As Global.System.Data.DataColumn
        
        Private columnDesignerNum1 As Global.System.Data.DataColumn
        
        Private columnDesignerName As Global.System.Data.DataColumn
        
        Private columnDesignerOffice As Global.System.Data.DataColumn
        
        Private columnDesignerRegist2 As Global.System.Data.DataColumn
        
        Private columnDesignerNum2 As Global.System.Data.DataColumn
        
        Private columnDesignerOfficeName As Global.System.Data.DataColumn
        
        Private columnDesignerMail As Global.System.Data.DataColumn
        
        Private columnDesignerAddress1 As Global.System.Data.DataColumn
        
        Private columnDesignerAddress2 As Global.System.Data.DataColumn
        
        Private columnDesignerTel As Global.System.Data.DataColumn
        
        Public Event Table71RowChanged As Table71RowChangeEventHandler
        
        Public Event Table71RowChanging As Table71RowChangeEventHandler
        
        Public Event Table71RowDeleted As Table71RowChangeEventHandler
        
        Public Event Table71RowDeleting As Table71RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table71")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property Law10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw10
            End Get
        End Property
        
        Friend ReadOnly Property Law11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw11
            End Get
        End Property
        
        Friend ReadOnly Property Law20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw20
            End Get
        End Property
        
        Friend ReadOnly Property Law21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw21
            End Get
        End Property
        
        Friend ReadOnly Property Law30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw30
            End Get
        End Property
        
        Friend ReadOnly Property DirectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirector
            End Get
        End Property
        
        Friend ReadOnly Property PassesYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassesYear
            End Get
        End Property
        
        Friend ReadOnly Property PassesMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassesMonth
            End Get
        End Property
        
        Friend ReadOnly Property PassesDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassesDay
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicant
            End Get
        End Property
        
        Friend ReadOnly Property Applicant2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicant2
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantKana
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantName
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantMail
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantTel
            End Get
        End Property
        
        Friend ReadOnly Property DesignerQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerQuolification
            End Get
        End Property
        
        Friend ReadOnly Property DesignerRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerRegist1
            End Get
        End Property
        
        Friend ReadOnly Property DesignerNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerNum1
            End Get
        End Property
        
        Friend ReadOnly Property DesignerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerName
            End Get
        End Property
        
        Friend ReadOnly Property DesignerOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerOffice
            End Get
        End Property
        
        Friend ReadOnly Property DesignerRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerRegist2
            End Get
        End Property
        
        Friend ReadOnly Property DesignerNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerNum2
            End Get
        End Property
        
        Friend ReadOnly Property DesignerOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property DesignerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerMail
            End Get
        End Property
        
        Friend ReadOnly Property DesignerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property DesignerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property DesignerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerTel
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table71Row
            Get
                Return CType(Me.Rows(index),Table71Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnLaw10 = MyBase.Columns("Law10")
            Me.columnLaw11 = MyBase.Columns("Law11")
            Me.columnLaw20 = MyBase.Columns("Law20")
            Me.columnLaw21 = MyBase.Columns("Law21")
            Me.columnLaw30 = MyBase.Columns("Law30")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnApplicantKana = MyBase.Columns("ApplicantKana")
            Me.columnApplicantName = MyBase.Columns("ApplicantName")
            Me.columnApplicantMail = MyBase.Columns("ApplicantMail")
            Me.columnApplicantAddress1 = MyBase.Columns("ApplicantAddress1")
            Me.columnApplicantAddress2 = MyBase.Columns("ApplicantAddress2")
            Me.columnApplicantTel = MyBase.Columns("ApplicantTel")
            Me.columnDesignerQuolification = MyBase.Columns("DesignerQuolification")
            Me.columnDesignerRegist1 = MyBase.Columns("DesignerRegist1")
            Me.columnDesignerNum1 = MyBase.Columns("DesignerNum1")
            Me.columnDesignerName = MyBase.Columns("DesignerName")
            Me.columnDesignerOffice = MyBase.Columns("DesignerOffice")
            Me.columnDesignerRegist2 = MyBase.Columns("DesignerRegist2")
            Me.columnDesignerNum2 = MyBase.Columns("DesignerNum2")
            Me.columnDesignerOfficeName = MyBase.Columns("DesignerOfficeName")
            Me.columnDesignerMail = MyBase.Columns("DesignerMail")
            Me.columnDesignerAddress1 = MyBase.Columns("DesignerAddress1")
            Me.columnDesignerAddress2 = MyBase.Columns("DesignerAddress2")
            Me.columnDesignerTel = MyBase.Columns("DesignerTel")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnLaw10 = New Global.System.Data.DataColumn("Law10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw10)
            Me.columnLaw11 = New Global.System.Data.DataColumn("Law11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw11)
            Me.columnLaw20 = New Global.System.Data.DataColumn("Law20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw20)
            Me.columnLaw21 = New Global.System.Data.DataColumn("Law21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw21)
            Me.columnLaw30 = New Global.System.Data.DataColumn("Law30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw30)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New Global.System.Data.DataColumn("Applicant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New Global.System.Data.DataColumn("Applicant2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            Me.columnApplicantKana = New Global.System.Data.DataColumn("ApplicantKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicantKana)
            Me.columnApplicantName = New Global.System.Data.DataColumn("ApplicantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicantName)
            Me.columnApplicantMail = New Global.System.Data.DataColumn("ApplicantMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicantMail)
            Me.columnApplicantAddress1 = New Global.System.Data.DataColumn("ApplicantAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicantAddress1)
            Me.columnApplicantAddress2 = New Global.System.Data.DataColumn("ApplicantAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicantAddress2)
            Me.columnApplicantTel = New Global.System.Data.DataColumn("ApplicantTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicantTel)
            Me.columnDesignerQuolification = New Global.System.Data.DataColumn("DesignerQuolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerQuolification)
            Me.columnDesignerRegist1 = New Global.System.Data.DataColumn("DesignerRegist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerRegist1)
            Me.columnDesignerNum1 = New Global.System.Data.DataColumn("DesignerNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerNum1)
            Me.columnDesignerName = New Global.System.Data.DataColumn("DesignerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerName)
            Me.columnDesignerOffice = New Global.System.Data.DataColumn("DesignerOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerOffice)
            Me.columnDesignerRegist2 = New Global.System.Data.DataColumn("DesignerRegist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerRegist2)
            Me.columnDesignerNum2 = New Global.System.Data.DataColumn("DesignerNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerNum2)
            Me.columnDesignerOfficeName = New Global.System.Data.DataColumn("DesignerOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerOfficeName)
            Me.columnDesignerMail = New Global.System.Data.DataColumn("DesignerMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerMail)
            Me.columnDesignerAddress1 = New Global.System.Data.DataColumn("DesignerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerAddress1)
            Me.columnDesignerAddress2 = New Global.System.Data.DataColumn("DesignerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerAddress2)
            Me.columnDesignerTel = New Global.System.Data.DataColumn("DesignerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignerTel)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table71Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table71Row)
        End Function
    End Class
    
    Partial Public Class Table72DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnFire As Global.System.Data.DataColumn
        
        Private columnFire4 As Global.System.Data.DataColumn
        
        Private columnFire4Name As Global.System.Data.DataColumn
        
        Private columnOtherAddress As Global.System.Data.DataColumn
        
        Private columnLoadWidth As Global.System.Data.DataColumn
        
        Private columnLoadLength As Global.System.Data.DataColumn
        
        Private columnSiteArea0101 As Global.System.Data.DataColumn
        
        Private columnSiteArea0102 As Global.System.Data.DataColumn
        
        Private columnSiteArea0103 As Global.System.Data.DataColumn
        
        Private columnSiteArea0104 As Global.System.Data.DataColumn
        
        Private columnSiteArea0201 As Global.System.Data.DataColumn
        
        Private columnSiteArea0202 As Global.System.Data.DataColumn
        
        Private columnSiteArea0203 As Global.System.Data.DataColumn
        
        Private columnSiteArea0204 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse01 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse02 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse03 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse04 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity1 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity2 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity3 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity4 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio1 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio2 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio3 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio4 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio As Global.System.Data.DataColumn
        
        Private columnSiteAreaNote As Global.System.Data.DataColumn
        
        Private columnMainUseClass As Global.System.Data.DataColumn
        
        Private columnMainUseName As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnConstAreaArea1 As Global.System.Data.DataColumn
        
        Private columnConstAreaArea2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaAll1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaAll2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaUnder1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaUnder2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCommon1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCommon2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaGarage1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaGarage2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaResidence1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaResidence2 As Global.System.Data.DataColumn
        
        Private columnBuildingNumb As Global.System.Data.DataColumn
        
        Private columnBuildingOther As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event Table72RowChanged As Table72RowChangeEventHandler
        
        Public Event Table72RowChanging As Table72RowChangeEventHandler
        
        Public Event Table72RowDeleted As Table72RowChangeEventHandler
        
        Public Event Table72RowDeleting As Table72RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table72")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property Address0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0101
            End Get
        End Property
        
        Friend ReadOnly Property Address0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0102
            End Get
        End Property
        
        Friend ReadOnly Property Address0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0201
            End Get
        End Property
        
        Friend ReadOnly Property Address0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0202
            End Get
        End Property
        
        Friend ReadOnly Property FireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire
            End Get
        End Property
        
        Friend ReadOnly Property Fire4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire4
            End Get
        End Property
        
        Friend ReadOnly Property Fire4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire4Name
            End Get
        End Property
        
        Friend ReadOnly Property OtherAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherAddress
            End Get
        End Property
        
        Friend ReadOnly Property LoadWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadWidth
            End Get
        End Property
        
        Friend ReadOnly Property LoadLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadLength
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0101
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0102
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0103
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0104
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0201
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0202
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0203
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0204
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse01
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse02
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse03
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse04
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity1
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity2
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity3
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity4
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio1
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio2
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio3
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio4
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaNote
            End Get
        End Property
        
        Friend ReadOnly Property MainUseClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseClass
            End Get
        End Property
        
        Friend ReadOnly Property MainUseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseName
            End Get
        End Property
        
        Friend ReadOnly Property ConstClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstClass
            End Get
        End Property
        
        Friend ReadOnly Property ConstAreaArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAreaArea1
            End Get
        End Property
        
        Friend ReadOnly Property ConstAreaArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAreaArea2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaAll1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaAll1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaAll2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaAll2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaUnder1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaUnder1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaUnder2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaUnder2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaCommon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaCommon1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaCommon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaCommon2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaGarage1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaGarage1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaGarage2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaGarage2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaResidence1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaResidence1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaResidence2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaResidence2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingNumbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingNumb
            End Get
        End Property
        
        Friend ReadOnly Property BuildingOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingOther
            End Get
        End Property
        
        Friend ReadOnly Property StartDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateYear
            End Get
        End Property
        
        Friend ReadOnly Property StartDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property StartDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateDay
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateYear
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateDay
            End Get
        End Property
        
        Friend ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table72Row
            Get
                Return CType(Me.Rows(index),Table72Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnFire = MyBase.Columns("Fire")
            Me.columnFire4 = MyBase.Columns("Fire4")
            Me.columnFire4Name = MyBase.Columns("Fire4Name")
            Me.columnOtherAddress = MyBase.Columns("OtherAddress")
            Me.columnLoadWidth = MyBase.Columns("LoadWidth")
            Me.columnLoadLength = MyBase.Columns("LoadLength")
            Me.columnSiteArea0101 = MyBase.Columns("SiteArea0101")
            Me.columnSiteArea0102 = MyBase.Columns("SiteArea0102")
            Me.columnSiteArea0103 = MyBase.Columns("SiteArea0103")
            Me.columnSiteArea0104 = MyBase.Columns("SiteArea0104")
            Me.columnSiteArea0201 = MyBase.Columns("SiteArea0201")
            Me.columnSiteArea0202 = MyBase.Columns("SiteArea0202")
            Me.columnSiteArea0203 = MyBase.Columns("SiteArea0203")
            Me.columnSiteArea0204 = MyBase.Columns("SiteArea0204")
            Me.columnSiteAreaUse01 = MyBase.Columns("SiteAreaUse01")
            Me.columnSiteAreaUse02 = MyBase.Columns("SiteAreaUse02")
            Me.columnSiteAreaUse03 = MyBase.Columns("SiteAreaUse03")
            Me.columnSiteAreaUse04 = MyBase.Columns("SiteAreaUse04")
            Me.columnSiteAreaCapacity1 = MyBase.Columns("SiteAreaCapacity1")
            Me.columnSiteAreaCapacity2 = MyBase.Columns("SiteAreaCapacity2")
            Me.columnSiteAreaCapacity3 = MyBase.Columns("SiteAreaCapacity3")
            Me.columnSiteAreaCapacity4 = MyBase.Columns("SiteAreaCapacity4")
            Me.columnSiteAreaRatio1 = MyBase.Columns("SiteAreaRatio1")
            Me.columnSiteAreaRatio2 = MyBase.Columns("SiteAreaRatio2")
            Me.columnSiteAreaRatio3 = MyBase.Columns("SiteAreaRatio3")
            Me.columnSiteAreaRatio4 = MyBase.Columns("SiteAreaRatio4")
            Me.columnSiteAreaCapacity = MyBase.Columns("SiteAreaCapacity")
            Me.columnSiteAreaRatio = MyBase.Columns("SiteAreaRatio")
            Me.columnSiteAreaNote = MyBase.Columns("SiteAreaNote")
            Me.columnMainUseClass = MyBase.Columns("MainUseClass")
            Me.columnMainUseName = MyBase.Columns("MainUseName")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnConstAreaArea1 = MyBase.Columns("ConstAreaArea1")
            Me.columnConstAreaArea2 = MyBase.Columns("ConstAreaArea2")
            Me.columnTotalAreaAll1 = MyBase.Columns("TotalAreaAll1")
            Me.columnTotalAreaAll2 = MyBase.Columns("TotalAreaAll2")
            Me.columnTotalAreaUnder1 = MyBase.Columns("TotalAreaUnder1")
            Me.columnTotalAreaUnder2 = MyBase.Columns("TotalAreaUnder2")
            Me.columnTotalAreaCommon1 = MyBase.Columns("TotalAreaCommon1")
            Me.columnTotalAreaCommon2 = MyBase.Columns("TotalAreaCommon2")
            Me.columnTotalAreaGarage1 = MyBase.Columns("TotalAreaGarage1")
            Me.columnTotalAreaGarage2 = MyBase.Columns("TotalAreaGarage2")
            Me.columnTotalAreaResidence1 = MyBase.Columns("TotalAreaResidence1")
            Me.columnTotalAreaResidence2 = MyBase.Columns("TotalAreaResidence2")
            Me.columnBuildingNumb = MyBase.Columns("BuildingNumb")
            Me.columnBuildingOther = MyBase.Columns("BuildingOther")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
    End Class
    
    Partial Public Class Table73DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnStructure1 As Global.System.Data.DataColumn
        
        Private columnStructure2 As Global.System.Data.DataColumn
        
        Private columnHeightMax As Global.System.Data.DataColumn
        
        Private columnHeightEavesMax As Global.System.Data.DataColumn
        
        Private columnFloorArea1101 As Global.System.Data.DataColumn
        
        Private columnFloorArea1102 As Global.System.Data.DataColumn
        
        Private columnFloorArea1103 As Global.System.Data.DataColumn
        
        Private columnFloorArea1104 As Global.System.Data.DataColumn
        
        Private columnFloorArea1105 As Global.System.Data.DataColumn
        
        Private columnFloorArea1202 As Global.System.Data.DataColumn
        
        Private columnFloorArea1203 As Global.System.Data.DataColumn
        
        Private columnFloorArea1204 As Global.System.Data.DataColumn
        
        Private columnFloorArea1205 As Global.System.Data.DataColumn
        
        Private columnFloorArea1302 As Global.System.Data.DataColumn
        
        Private columnFloorArea1303 As Global.System.Data.DataColumn
        
        Private columnFloorArea1304 As Global.System.Data.DataColumn
        
        Private columnFloorArea1305 As Global.System.Data.DataColumn
        
        Private columnFloorArea1402 As Global.System.Data.DataColumn
        
        Private columnFloorArea1403 As Global.System.Data.DataColumn
        
        Private columnFloorArea1404 As Global.System.Data.DataColumn
        
        Private columnFloorArea1405 As Global.System.Data.DataColumn
        
        Private columnFloorArea2101 As Global.System.Data.DataColumn
        
        Private columnFloorArea2102 As Global.System.Data.DataColumn
        
        Private columnFloorArea2103 As Global.System.Data.DataColumn
        
        Private columnFloorArea2104 As Global.System.Data.DataColumn
        
        Private columnFloorArea2105 As Global.System.Data.DataColumn
        
        Private columnFloorArea2202 As Global.System.Data.DataColumn
        
        Private columnFloorArea2203 As Global.System.Data.DataColumn
        
        Private columnFloorArea2204 As Global.System.Data.DataColumn
        
        Private columnFloorArea2205 As Global.System.Data.DataColumn
        
        Private columnFloorArea2302 As Global.System.Data.DataColumn
        
        Private columnFloorArea2303 As Global.System.Data.DataColumn
        
        Private columnFloorArea2304 As Global.System.Data.DataColumn
        
        Private columnFloorArea2305 As Global.System.Data.DataColumn
        
        Private columnFloorArea2402 As Global.System.Data.DataColumn
        
        Private columnFloorArea2403 As Global.System.Data.DataColumn
        
        Private columnFloorArea2404 As Global.System.Data.DataColumn
        
        Private columnFloorArea2405 As Global.System.Data.DataColumn
        
        Private columnFloorArea3101 As Global.System.Data.DataColumn
        
        Private columnFloorArea3102 As Global.System.Data.DataColumn
        
        Private columnFloorArea3103 As Global.System.Data.DataColumn
        
        Private columnFloorArea3104 As Global.System.Data.DataColumn
        
        Private columnFloorArea3105 As Global.System.Data.DataColumn
        
        Private columnFloorArea3202 As Global.System.Data.DataColumn
        
        Private columnFloorArea3203 As Global.System.Data.DataColumn
        
        Private columnFloorArea3204 As Global.System.Data.DataColumn
        
        Private columnFloorArea3205 As Global.System.Data.DataColumn
        
        Private columnFloorArea3302 As Global.System.Data.DataColumn
        
        Private columnFloorArea3303 As Global.System.Data.DataColumn
        
        Private columnFloorArea3304 As Global.System.Data.DataColumn
        
        Private columnFloorArea3305 As Global.System.Data.DataColumn
        
        Private columnFloorArea3402 As Global.System.Data.DataColumn
        
        Private columnFloorArea3403 As Global.System.Data.DataColumn
        
        Private columnFloorArea3404 As Global.System.Data.DataColumn
        
        Private columnFloorArea3405 As Global.System.Data.DataColumn
        
        Public Event Table73RowChanged As Table73RowChangeEventHandler
        
        Public Event Table73RowChanging As Table73RowChangeEventHandler
        
        Public Event Table73RowDeleted As Table73RowChangeEventHandler
        
        Public Event Table73RowDeleting As Table73RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table73")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        Friend ReadOnly Property ConstClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstClass
            End Get
        End Property
        
        Friend ReadOnly Property Structure1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructure1
            End Get
        End Property
        
        Friend ReadOnly Property Structure2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructure2
            End Get
        End Property
        
        Friend ReadOnly Property HeightMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightMax
            End Get
        End Property
        
        Friend ReadOnly Property HeightEavesMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightEavesMax
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1104
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1105Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1105
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1204
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1205
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1304Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1304
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1305Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1305
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1404Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1404
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea1405Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea1405
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2104
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2105Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2105
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2204
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2205
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2304Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2304
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2305Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2305
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2404Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2404
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea2405Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea2405
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3104
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3105Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3105
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3204
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3205
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3304Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3304
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3305Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3305
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3404Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3404
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea3405Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea3405
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table73Row
            Get
                Return CType(Me.Rows(index),Table73Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnStructure1 = MyBase.Columns("Structure1")
            Me.columnStructure2 = MyBase.Columns("Structure2")
            Me.columnHeightMax = MyBase.Columns("HeightMax")
            Me.columnHeightEavesMax = MyBase.Columns("HeightEavesMax")
            Me.columnFloorArea1101 = MyBase.Columns("FloorArea1101")
            Me.columnFloorArea1102 = MyBase.Columns("FloorArea1102")
            Me.columnFloorArea1103 = MyBase.Columns("FloorArea1103")
            Me.columnFloorArea1104 = MyBase.Columns("FloorArea1104")
            Me.columnFloorArea1105 = MyBase.Columns("FloorArea1105")
            Me.columnFloorArea1202 = MyBase.Columns("FloorArea1202")
            Me.columnFloorArea1203 = MyBase.Columns("FloorArea1203")
            Me.columnFloorArea1204 = MyBase.Columns("FloorArea1204")
            Me.columnFloorArea1205 = MyBase.Columns("FloorArea1205")
            Me.columnFloorArea1302 = MyBase.Columns("FloorArea1302")
            Me.columnFloorArea1303 = MyBase.Columns("FloorArea1303")
            Me.columnFloorArea1304 = MyBase.Columns("FloorArea1304")
            Me.columnFloorArea1305 = MyBase.Columns("FloorArea1305")
            Me.columnFloorArea1402 = MyBase.Columns("FloorArea1402")
            Me.columnFloorArea1403 = MyBase.Columns("FloorArea1403")
            Me.columnFloorArea1404 = MyBase.Columns("FloorArea1404")
            Me.columnFloorArea1405 = MyBase.Columns("FloorArea1405")
            Me.columnFloorArea2101 = MyBase.Columns("FloorArea2101")
            Me.columnFloorArea2102 = MyBase.Columns("FloorArea2102")
            Me.columnFloorArea2103 = MyBase.Columns("FloorArea2103")
            Me.columnFloorArea2104 = MyBase.Columns("FloorArea2104")
            Me.columnFloorArea2105 = MyBase.Columns("FloorArea2105")
            Me.columnFloorArea2202 = MyBase.Columns("FloorArea2202")
            Me.columnFloorArea2203 = MyBase.Columns("FloorArea2203")
            Me.columnFloorArea2204 = MyBase.Columns("FloorArea2204")
            Me.columnFloorArea2205 = MyBase.Columns("FloorArea2205")
            Me.columnFloorArea2302 = MyBase.Columns("FloorArea2302")
            Me.columnFloorArea2303 = MyBase.Columns("FloorArea2303")
            Me.columnFloorArea2304 = MyBase.Columns("FloorArea2304")
            Me.columnFloorArea2305 = MyBase.Columns("FloorArea2305")
            Me.columnFloorArea2402 = MyBase.Columns("FloorArea2402")
            Me.columnFloorArea2403 = MyBase.Columns("FloorArea2403")
            Me.columnFloorArea2404 = MyBase.Columns("FloorArea2404")
            Me.columnFloorArea2405 = MyBase.Columns("FloorArea2405")
            Me.columnFloorArea3101 = MyBase.Columns("FloorArea3101")
            Me.columnFloorArea3102 = MyBase.Columns("FloorArea3102")
            Me.columnFloorArea3103 = MyBase.Columns("FloorArea3103")
            Me.columnFloorArea3104 = MyBase.Columns("FloorArea3104")
            Me.columnFloorArea3105 = MyBase.Columns("FloorArea3105")
            Me.columnFloorArea3202 = MyBase.Columns("FloorArea3202")
            Me.columnFloorArea3203 = MyBase.Columns("FloorArea3203")
            Me.columnFloorArea3204 = MyBase.Columns("FloorArea3204")
            Me.columnFloorArea3205 = MyBase.Columns("FloorArea3205")
            Me.columnFloorArea3302 = MyBase.Columns("FloorArea3302")
            Me.columnFloorArea3303 = MyBase.Columns("FloorArea3303")
            Me.columnFloorArea3304 = MyBase.Columns("FloorArea3304")
            Me.columnFloorArea3305 = MyBase.Columns("FloorArea3305")
            Me.columnFloorArea3402 = MyBase.Columns("FloorArea3402")
            Me.columnFloorArea3403 = MyBase.Columns("FloorArea3403")
            Me.columnFloorArea3404 = MyBase.Columns("FloorArea3404")
            Me.columnFloorArea3405 = MyBase.Columns("FloorArea3405")
        End Sub
    End Class
    
    Partial Public Class _Table73_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnFloorArea4101 As Global.System.Data.DataColumn
        
        Private columnFloorArea4102 As Global.System.Data.DataColumn
        
        Private columnFloorArea4103 As Global.System.Data.DataColumn
        
        Private columnFloorArea4104 As Global.System.Data.DataColumn
        
        Private columnFloorArea4105 As Global.System.Data.DataColumn
        
        Private columnFloorArea4202 As Global.System.Data.DataColumn
        
        Private columnFloorArea4203 As Global.System.Data.DataColumn
        
        Private columnFloorArea4204 As Global.System.Data.DataColumn
        
        Private columnFloorArea4205 As Global.System.Data.DataColumn
        
        Private columnFloorArea4302 As Global.System.Data.DataColumn
        
        Private columnFloorArea4303 As Global.System.Data.DataColumn
        
        Private columnFloorArea4304 As Global.System.Data.DataColumn
        
        Private columnFloorArea4305 As Global.System.Data.DataColumn
        
        Private columnFloorArea4402 As Global.System.Data.DataColumn
        
        Private columnFloorArea4403 As Global.System.Data.DataColumn
        
        Private columnFloorArea4404 As Global.System.Data.DataColumn
        
        Private columnFloorArea4405 As Global.System.Data.DataColumn
        
        Private columnFloorArea5101 As Global.System.Data.DataColumn
        
        Private columnFloorArea5102 As Global.System.Data.DataColumn
        
        Private columnFloorArea5103 As Global.System.Data.DataColumn
        
        Private columnFloorArea5104 As Global.System.Data.DataColumn
        
        Private columnFloorArea5105 As Global.System.Data.DataColumn
        
        Private columnFloorArea5202 As Global.System.Data.DataColumn
        
        Private columnFloorArea5203 As Global.System.Data.DataColumn
        
        Private columnFloorArea5204 As Global.System.Data.DataColumn
        
        Private columnFloorArea5205 As Global.System.Data.DataColumn
        
        Private columnFloorArea5302 As Global.System.Data.DataColumn
        
        Private columnFloorArea5303 As Global.System.Data.DataColumn
        
        Private columnFloorArea5304 As Global.System.Data.DataColumn
        
        Private columnFloorArea5305 As Global.System.Data.DataColumn
        
        Private columnFloorArea5402 As Global.System.Data.DataColumn
        
        Private columnFloorArea5403 As Global.System.Data.DataColumn
        
        Private columnFloorArea5404 As Global.System.Data.DataColumn
        
        Private columnFloorArea5405 As Global.System.Data.DataColumn
        
        Private columnFloorArea6101 As Global.System.Data.DataColumn
        
        Private columnFloorArea6102 As Global.System.Data.DataColumn
        
        Private columnFloorArea6103 As Global.System.Data.DataColumn
        
        Private columnFloorArea6104 As Global.System.Data.DataColumn
        
        Private columnFloorArea6201 As Global.System.Data.DataColumn
        
        Private columnFloorArea6202 As Global.System.Data.DataColumn
        
        Private columnFloorArea6203 As Global.System.Data.DataColumn
        
        Private columnFloorArea6204 As Global.System.Data.DataColumn
        
        Private columnFloorArea6301 As Global.System.Data.DataColumn
        
        Private columnFloorArea6302 As Global.System.Data.DataColumn
        
        Private columnFloorArea6303 As Global.System.Data.DataColumn
        
        Private columnFloorArea6304 As Global.System.Data.DataColumn
        
        Private columnFloorArea6401 As Global.System.Data.DataColumn
        
        Private columnFloorArea6402 As Global.System.Data.DataColumn
        
        Private columnFloorArea6403 As Global.System.Data.DataColumn
        
        Private columnFloorArea6404 As Global.System.Data.DataColumn
        
        Private columnFloorArea6501 As Global.System.Data.DataColumn
        
        Private columnFloorArea6502 As Global.System.Data.DataColumn
        
        Private columnFloorArea6503 As Global.System.Data.DataColumn
        
        Private columnFloorArea6504 As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event _Table73_1RowChanged As _Table73_1RowChangeEventHandler
        
        Public Event _Table73_1RowChanging As _Table73_1RowChangeEventHandler
        
        Public Event _Table73_1RowDeleted As _Table73_1RowChangeEventHandler
        
        Public Event _Table73_1RowDeleting As _Table73_1RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table73-1")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4104
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4105Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4105
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4204
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4205
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4304Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4304
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4305Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4305
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4404Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4404
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea4405Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea4405
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5104
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5105Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5105
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5204
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5205
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5304Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5304
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5305Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5305
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5404Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5404
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea5405Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea5405
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6101
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6102
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6103
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6104
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6201
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6202
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6203
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6204
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6301Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6301
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6302
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6303Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6303
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6304Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6304
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6401Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6401
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6402
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6403Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6403
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6404Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6404
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6501Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6501
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6502Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6502
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6503Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6503
            End Get
        End Property
        
        Friend ReadOnly Property FloorArea6504Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorArea6504
            End Get
        End Property
        
        Friend ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table73_1Row
            Get
                Return CType(Me.Rows(index),_Table73_1Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnFloorArea4101 = MyBase.Columns("FloorArea4101")
            Me.columnFloorArea4102 = MyBase.Columns("FloorArea4102")
            Me.columnFloorArea4103 = MyBase.Columns("FloorArea4103")
            Me.columnFloorArea4104 = MyBase.Columns("FloorArea4104")
            Me.columnFloorArea4105 = MyBase.Columns("FloorArea4105")
            Me.columnFloorArea4202 = MyBase.Columns("FloorArea4202")
            Me.columnFloorArea4203 = MyBase.Columns("FloorArea4203")
            Me.columnFloorArea4204 = MyBase.Columns("FloorArea4204")
            Me.columnFloorArea4205 = MyBase.Columns("FloorArea4205")
            Me.columnFloorArea4302 = MyBase.Columns("FloorArea4302")
            Me.columnFloorArea4303 = MyBase.Columns("FloorArea4303")
            Me.columnFloorArea4304 = MyBase.Columns("FloorArea4304")
            Me.columnFloorArea4305 = MyBase.Columns("FloorArea4305")
            Me.columnFloorArea4402 = MyBase.Columns("FloorArea4402")
            Me.columnFloorArea4403 = MyBase.Columns("FloorArea4403")
            Me.columnFloorArea4404 = MyBase.Columns("FloorArea4404")
            Me.columnFloorArea4405 = MyBase.Columns("FloorArea4405")
            Me.columnFloorArea5101 = MyBase.Columns("FloorArea5101")
            Me.columnFloorArea5102 = MyBase.Columns("FloorArea5102")
            Me.columnFloorArea5103 = MyBase.Columns("FloorArea5103")
            Me.columnFloorArea5104 = MyBase.Columns("FloorArea5104")
            Me.columnFloorArea5105 = MyBase.Columns("FloorArea5105")
            Me.columnFloorArea5202 = MyBase.Columns("FloorArea5202")
            Me.columnFloorArea5203 = MyBase.Columns("FloorArea5203")
            Me.columnFloorArea5204 = MyBase.Columns("FloorArea5204")
            Me.columnFloorArea5205 = MyBase.Columns("FloorArea5205")
            Me.columnFloorArea5302 = MyBase.Columns("FloorArea5302")
            Me.columnFloorArea5303 = MyBase.Columns("FloorArea5303")
            Me.columnFloorArea5304 = MyBase.Columns("FloorArea5304")
            Me.columnFloorArea5305 = MyBase.Columns("FloorArea5305")
            Me.columnFloorArea5402 = MyBase.Columns("FloorArea5402")
            Me.columnFloorArea5403 = MyBase.Columns("FloorArea5403")
            Me.columnFloorArea5404 = MyBase.Columns("FloorArea5404")
            Me.columnFloorArea5405 = MyBase.Columns("FloorArea5405")
            Me.columnFloorArea6101 = MyBase.Columns("FloorArea6101")
            Me.columnFloorArea6102 = MyBase.Columns("FloorArea6102")
            Me.columnFloorArea6103 = MyBase.Columns("FloorArea6103")
            Me.columnFloorArea6104 = MyBase.Columns("FloorArea6104")
            Me.columnFloorArea6201 = MyBase.Columns("FloorArea6201")
            Me.columnFloorArea6202 = MyBase.Columns("FloorArea6202")
            Me.columnFloorArea6203 = MyBase.Columns("FloorArea6203")
            Me.columnFloorArea6204 = MyBase.Columns("FloorArea6204")
            Me.columnFloorArea6301 = MyBase.Columns("FloorArea6301")
            Me.columnFloorArea6302 = MyBase.Columns("FloorArea6302")
            Me.columnFloorArea6303 = MyBase.Columns("FloorArea6303")
            Me.columnFloorArea6304 = MyBase.Columns("FloorArea6304")
            Me.columnFloorArea6401 = MyBase.Columns("FloorArea6401")
            Me.columnFloorArea6402 = MyBase.Columns("FloorArea6402")
            Me.columnFloorArea6403 = MyBase.Columns("FloorArea6403")
            Me.columnFloorArea6404 = MyBase.Columns("FloorArea6404")
            Me.columnFloorArea6501 = MyBase.Columns("FloorArea6501")
            Me.columnFloorArea6502 = MyBase.Columns("FloorArea6502")
            Me.columnFloorArea6503 = MyBase.Columns("FloorArea6503")
            Me.columnFloorArea6504 = MyBase.Columns("FloorArea6504")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
    End Class
    
    Partial Public Class Table75DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnFire As Global.System.Data.DataColumn
        
        Private columnOtherAddress As Global.System.Data.DataColumn
        
        Private columnMainUseClass As Global.System.Data.DataColumn
        
        Private columnMainUseName As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnStructure1 As Global.System.Data.DataColumn
        
        Private columnStructure2 As Global.System.Data.DataColumn
        
        Private columnLayerNum1 As Global.System.Data.DataColumn
        
        Private columnLayerNum2 As Global.System.Data.DataColumn
        
        Private columnHeightMax As Global.System.Data.DataColumn
        
        Private columnHeightEavesMax As Global.System.Data.DataColumn
        
        Private columnSiteArea As Global.System.Data.DataColumn
        
        Private columnConstArea1 As Global.System.Data.DataColumn
        
        Private columnConstArea2 As Global.System.Data.DataColumn
        
        Private columnConstAreaRatio As Global.System.Data.DataColumn
        
        Private columnTotalArea1 As Global.System.Data.DataColumn
        
        Private columnTotalArea2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCapacity As Global.System.Data.DataColumn
        
        Private columnContiDateYear As Global.System.Data.DataColumn
        
        Private columnContiDateMonth As Global.System.Data.DataColumn
        
        Private columnContiDateDay As Global.System.Data.DataColumn
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event Table75RowChanged As Table75RowChangeEventHandler
        
        Public Event Table75RowChanging As Table75RowChangeEventHandler
        
        Public Event Table75RowDeleted As Table75RowChangeEventHandler
        
        Public Event Table75RowDeleting As Table75RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table75")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property Address0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0101
            End Get
        End Property
        
        Friend ReadOnly Property Address0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0102
            End Get
        End Property
        
        Friend ReadOnly Property Address0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0201
            End Get
        End Property
        
        Friend ReadOnly Property Address0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0202
            End Get
        End Property
        
        Friend ReadOnly Property FireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire
            End Get
        End Property
        
        Friend ReadOnly Property OtherAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherAddress
            End Get
        End Property
        
        Friend ReadOnly Property MainUseClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseClass
            End Get
        End Property
        
        Friend ReadOnly Property MainUseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseName
            End Get
        End Property
        
        Friend ReadOnly Property ConstClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstClass
            End Get
        End Property
        
        Friend ReadOnly Property Structure1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructure1
            End Get
        End Property
        
        Friend ReadOnly Property Structure2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructure2
            End Get
        End Property
        
        Friend ReadOnly Property LayerNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerNum1
            End Get
        End Property
        
        Friend ReadOnly Property LayerNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerNum2
            End Get
        End Property
        
        Friend ReadOnly Property HeightMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightMax
            End Get
        End Property
        
        Friend ReadOnly Property HeightEavesMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightEavesMax
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea
            End Get
        End Property
        
        Friend ReadOnly Property ConstArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstArea1
            End Get
        End Property
        
        Friend ReadOnly Property ConstArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstArea2
            End Get
        End Property
        
        Friend ReadOnly Property ConstAreaRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAreaRatio
            End Get
        End Property
        
        Friend ReadOnly Property TotalArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalArea1
            End Get
        End Property
        
        Friend ReadOnly Property TotalArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalArea2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaCapacity
            End Get
        End Property
        
        Friend ReadOnly Property ContiDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContiDateYear
            End Get
        End Property
        
        Friend ReadOnly Property ContiDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContiDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property ContiDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContiDateDay
            End Get
        End Property
        
        Friend ReadOnly Property ReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReason
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table75Row
            Get
                Return CType(Me.Rows(index),Table75Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    Partial Public Class Table27DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerClass As Global.System.Data.DataColumn
        
        Private columnOwnerType As Global.System.Data.DataColumn
        
        Private columnOwnerCapital As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnCityPlan As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnPeriodYear As Global.System.Data.DataColumn
        
        Private columnPeriodMonth As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnMainUseNum As Global.System.Data.DataColumn
        
        Private columnMainUseClass1 As Global.System.Data.DataColumn
        
        Private columnMainUseClass2 As Global.System.Data.DataColumn
        
        Private columnMainUseClass3 As Global.System.Data.DataColumn
        
        Private columnBuildingNum1 As Global.System.Data.DataColumn
        
        Private columnBuildingNum2 As Global.System.Data.DataColumn
        
        Private columnBuildingNum3 As Global.System.Data.DataColumn
        
        Private columnBuildingUseClass1 As Global.System.Data.DataColumn
        
        Private columnBuildingUseClass2 As Global.System.Data.DataColumn
        
        Private columnBuildingUseClass3 As Global.System.Data.DataColumn
        
        Private columnBuildingUse1 As Global.System.Data.DataColumn
        
        Private columnBuildingUse2 As Global.System.Data.DataColumn
        
        Private columnBuildingUse3 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure1 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure2 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure3 As Global.System.Data.DataColumn
        
        Private columnBuildingFloorArea1 As Global.System.Data.DataColumn
        
        Private columnBuildingFloorArea2 As Global.System.Data.DataColumn
        
        Private columnBuildingFloorArea3 As Global.System.Data.DataColumn
        
        Private columnBuildingConstExpense1 As Global.System.Data.DataColumn
        
        Private columnBuildingConstExpense2 As Global.System.Data.DataColumn
        
        Private columnBuildingConstExpense3 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer1 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer2 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer3 As Global.System.Data.DataColumn
        
        Private columnBuildingLayerUnder1 As Global.System.Data.DataColumn
        
        Private columnBuildingLayerUnder2 As Global.System.Data.DataColumn
        
        Private columnBuildingLayerUnder3 As Global.System.Data.DataColumn
        
        Private columnBuildingSiteArea As Global.System.Data.DataColumn
        
        Public Event Table27RowChanged As Table27RowChangeEventHandler
        
        Public Event Table27RowChanging As Table27RowChangeEventHandler
        
        Public Event Table27RowDeleted As Table27RowChangeEventHandler
        
        Public Event Table27RowDeleting As Table27RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table27")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerClass
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerType
            End Get
        End Property
        
        Friend ReadOnly Property OwnerCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerCapital
            End Get
        End Property
        
        Friend ReadOnly Property Address0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0101
            End Get
        End Property
        
        Friend ReadOnly Property Address0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0102
            End Get
        End Property
        
        Friend ReadOnly Property CityPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityPlan
            End Get
        End Property
        
        Friend ReadOnly Property StartDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateYear
            End Get
        End Property
        
        Friend ReadOnly Property StartDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property StartDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateDay
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateYear
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateDay
            End Get
        End Property
        
        Friend ReadOnly Property PeriodYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodYear
            End Get
        End Property
    End Class
    
    Partial Public Class _Table2_2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnSuper3Quolification As Global.System.Data.DataColumn
        
        Private columnSuper3Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper3Num1 As Global.System.Data.DataColumn
        
        Private columnSuper3Name As Global.System.Data.DataColumn
        
        Private columnSuper3Office As Global.System.Data.DataColumn
        
        Private columnSuper3Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper3Num2 As Global.System.Data.DataColumn
        
        Private columnSuper3OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper3Mail As Global.System.Data.DataColumn
        
        Private columnSuper3Address1 As Global.System.Data.DataColumn
        
        Private columnSuper3Address2 As Global.System.Data.DataColumn
        
        Private columnSuper3Tel As Global.System.Data.DataColumn
        
        Private columnSuper3Books As Global.System.Data.DataColumn
        
        Private columnSuper4Quolification As Global.System.Data.DataColumn
        
        Private columnSuper4Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper4Num1 As Global.System.Data.DataColumn
        
        Private columnSuper4Name As Global.System.Data.DataColumn
        
        Private columnSuper4Office As Global.System.Data.DataColumn
        
        Private columnSuper4Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper4Num2 As Global.System.Data.DataColumn
        
        Private columnSuper4OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper4Mail As Global.System.Data.DataColumn
        
        Private columnSuper4Address1 As Global.System.Data.DataColumn
        
        Private columnSuper4Address2 As Global.System.Data.DataColumn
        
        Private columnSuper4Tel As Global.System.Data.DataColumn
        
        Private columnSuper4Books As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstRegist As Global.System.Data.DataColumn
        
        Private columnConstNum As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event _Table2_2RowChanged As _Table2_2RowChangeEventHandler
        
        Public Event _Table2_2RowChanging As _Table2_2RowChangeEventHandler
        
        Public Event _Table2_2RowDeleted As _Table2_2RowChangeEventHandler
        
        Public Event _Table2_2RowDeleting As _Table2_2RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table2-2")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property Super3QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Super3Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Super3Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Num1
            End Get
        End Property
        
        Friend ReadOnly Property Super3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Name
            End Get
        End Property
        
        Friend ReadOnly Property Super3OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Office
            End Get
        End Property
        
        Friend ReadOnly Property Super3Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Super3Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Num2
            End Get
        End Property
        
        Friend ReadOnly Property Super3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Super3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Mail
            End Get
        End Property
        
        Friend ReadOnly Property Super3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Address1
            End Get
        End Property
        
        Friend ReadOnly Property Super3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Address2
            End Get
        End Property
        
        Friend ReadOnly Property Super3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Tel
            End Get
        End Property
        
        Friend ReadOnly Property Super3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Books
            End Get
        End Property
        
        Friend ReadOnly Property Super4QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Super4Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Super4Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Num1
            End Get
        End Property
    End Class
    
    Partial Public Class _Table82_1DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property Super1QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Super1Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Super1Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Num1
            End Get
        End Property
        
        Friend ReadOnly Property Super1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Name
            End Get
        End Property
        
        Friend ReadOnly Property Super1OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Office
            End Get
        End Property
        
        Friend ReadOnly Property Super1Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Super1Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Num2
            End Get
        End Property
        
        Friend ReadOnly Property Super1OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Super1MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Mail
            End Get
        End Property
        
        Friend ReadOnly Property Super1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Address1
            End Get
        End Property
        
        Friend ReadOnly Property Super1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Address2
            End Get
        End Property
        
        Friend ReadOnly Property Super1TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Tel
            End Get
        End Property
        
        Friend ReadOnly Property Super1BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper1Books
            End Get
        End Property
        
        Friend ReadOnly Property Super2QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Super2Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Super2Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Num1
            End Get
        End Property
        
        Friend ReadOnly Property Super2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Name
            End Get
        End Property
        
        Friend ReadOnly Property Super2OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Office
            End Get
        End Property
        
        Friend ReadOnly Property Super2Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Super2Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Num2
            End Get
        End Property
        
        Friend ReadOnly Property Super2OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Super2MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Mail
            End Get
        End Property
        
        Friend ReadOnly Property Super2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Address1
            End Get
        End Property
        
        Friend ReadOnly Property Super2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Address2
            End Get
        End Property
        
        Friend ReadOnly Property Super2TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Tel
            End Get
        End Property
        
        Friend ReadOnly Property Super2BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper2Books
            End Get
        End Property
        
        Friend ReadOnly Property Super3QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Super3Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Super3Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Num1
            End Get
        End Property
        
        Friend ReadOnly Property Super3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Name
            End Get
        End Property
        
        Friend ReadOnly Property Super3OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Office
            End Get
        End Property
        
        Friend ReadOnly Property Super3Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Super3Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Num2
            End Get
        End Property
        
        Friend ReadOnly Property Super3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Super3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Mail
            End Get
        End Property
        
        Friend ReadOnly Property Super3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Address1
            End Get
        End Property
        
        Friend ReadOnly Property Super3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Address2
            End Get
        End Property
        
        Friend ReadOnly Property Super3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Tel
            End Get
        End Property
        
        Friend ReadOnly Property Super3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper3Books
            End Get
        End Property
        
        Friend ReadOnly Property Super4QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Super4Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Super4Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Num1
            End Get
        End Property
        
        Friend ReadOnly Property Super4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Name
            End Get
        End Property
        
        Friend ReadOnly Property Super4OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Office
            End Get
        End Property
        
        Friend ReadOnly Property Super4Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Super4Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Num2
            End Get
        End Property
        
        Friend ReadOnly Property Super4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Super4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Mail
            End Get
        End Property
        
        Friend ReadOnly Property Super4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Address1
            End Get
        End Property
        
        Friend ReadOnly Property Super4Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Address2
            End Get
        End Property
        
        Friend ReadOnly Property Super4TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Tel
            End Get
        End Property
        
        Friend ReadOnly Property Super4BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuper4Books
            End Get
        End Property
        
        Friend ReadOnly Property ConstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstName
            End Get
        End Property
        
        Friend ReadOnly Property ConstRegistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstRegist
            End Get
        End Property
        
        Friend ReadOnly Property ConstNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstNum
            End Get
        End Property
        
        Friend ReadOnly Property ConstOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property ConstMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstMail
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ConstAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ConstTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstTel
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table82_1Row
            Get
                Return CType(Me.Rows(index),_Table82_1Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnSuper1Quolification = MyBase.Columns("Super1Quolification")
            Me.columnSuper1Regist1 = MyBase.Columns("Super1Regist1")
            Me.columnSuper1Num1 = MyBase.Columns("Super1Num1")
            Me.columnSuper1Name = MyBase.Columns("Super1Name")
            Me.columnSuper1Office = MyBase.Columns("Super1Office")
            Me.columnSuper1Regist2 = MyBase.Columns("Super1Regist2")
            Me.columnSuper1Num2 = MyBase.Columns("Super1Num2")
            Me.columnSuper1OfficeName = MyBase.Columns("Super1OfficeName")
            Me.columnSuper1Mail = MyBase.Columns("Super1Mail")
            Me.columnSuper1Address1 = MyBase.Columns("Super1Address1")
            Me.columnSuper1Address2 = MyBase.Columns("Super1Address2")
            Me.columnSuper1Tel = MyBase.Columns("Super1Tel")
            Me.columnSuper1Books = MyBase.Columns("Super1Books")
            Me.columnSuper2Quolification = MyBase.Columns("Super2Quolification")
            Me.columnSuper2Regist1 = MyBase.Columns("Super2Regist1")
            Me.columnSuper2Num1 = MyBase.Columns("Super2Num1")
            Me.columnSuper2Name = MyBase.Columns("Super2Name")
            Me.columnSuper2Office = MyBase.Columns("Super2Office")
            Me.columnSuper2Regist2 = MyBase.Columns("Super2Regist2")
            Me.columnSuper2Num2 = MyBase.Columns("Super2Num2")
            Me.columnSuper2OfficeName = MyBase.Columns("Super2OfficeName")
            Me.columnSuper2Mail = MyBase.Columns("Super2Mail")
            Me.columnSuper2Address1 = MyBase.Columns("Super2Address1")
            Me.columnSuper2Address2 = MyBase.Columns("Super2Address2")
            Me.columnSuper2Tel = MyBase.Columns("Super2Tel")
            Me.columnSuper2Books = MyBase.Columns("Super2Books")
            Me.columnSuper3Quolification = MyBase.Columns("Super3Quolification")
            Me.columnSuper3Regist1 = MyBase.Columns("Super3Regist1")
            Me.columnSuper3Num1 = MyBase.Columns("Super3Num1")
            Me.columnSuper3Name = MyBase.Columns("Super3Name")
            Me.columnSuper3Office = MyBase.Columns("Super3Office")
            Me.columnSuper3Regist2 = MyBase.Columns("Super3Regist2")
            Me.columnSuper3Num2 = MyBase.Columns("Super3Num2")
            Me.columnSuper3OfficeName = MyBase.Columns("Super3OfficeName")
            Me.columnSuper3Mail = MyBase.Columns("Super3Mail")
            Me.columnSuper3Address1 = MyBase.Columns("Super3Address1")
            Me.columnSuper3Address2 = MyBase.Columns("Super3Address2")
            Me.columnSuper3Tel = MyBase.Columns("Super3Tel")
            Me.columnSuper3Books = MyBase.Columns("Super3Books")
            Me.columnSuper4Quolification = MyBase.Columns("Super4Quolification")
            Me.columnSuper4Regist1 = MyBase.Columns("Super4Regist1")
            Me.columnSuper4Num1 = MyBase.Columns("Super4Num1")
            Me.columnSuper4Name = MyBase.Columns("Super4Name")
            Me.columnSuper4Office = MyBase.Columns("Super4Office")
            Me.columnSuper4Regist2 = MyBase.Columns("Super4Regist2")
            Me.columnSuper4Num2 = MyBase.Columns("Super4Num2")
            Me.columnSuper4OfficeName = MyBase.Columns("Super4OfficeName")
            Me.columnSuper4Mail = MyBase.Columns("Super4Mail")
            Me.columnSuper4Address1 = MyBase.Columns("Super4Address1")
            Me.columnSuper4Address2 = MyBase.Columns("Super4Address2")
            Me.columnSuper4Tel = MyBase.Columns("Super4Tel")
            Me.columnSuper4Books = MyBase.Columns("Super4Books")
            Me.columnConstName = MyBase.Columns("ConstName")
            Me.columnConstRegist = MyBase.Columns("ConstRegist")
            Me.columnConstNum = MyBase.Columns("ConstNum")
            Me.columnConstOfficeName = MyBase.Columns("ConstOfficeName")
            Me.columnConstMail = MyBase.Columns("ConstMail")
            Me.columnConstAddress1 = MyBase.Columns("ConstAddress1")
            Me.columnConstAddress2 = MyBase.Columns("ConstAddress2")
            Me.columnConstTel = MyBase.Columns("ConstTel")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnSuper1Quolification = New Global.System.Data.DataColumn("Super1Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Quolification)
            Me.columnSuper1Regist1 = New Global.System.Data.DataColumn("Super1Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist1)
            Me.columnSuper1Num1 = New Global.System.Data.DataColumn("Super1Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num1)
            Me.columnSuper1Name = New Global.System.Data.DataColumn("Super1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Name)
            Me.columnSuper1Office = New Global.System.Data.DataColumn("Super1Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Office)
            Me.columnSuper1Regist2 = New Global.System.Data.DataColumn("Super1Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Regist2)
            Me.columnSuper1Num2 = New Global.System.Data.DataColumn("Super1Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Num2)
            Me.columnSuper1OfficeName = New Global.System.Data.DataColumn("Super1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1OfficeName)
            Me.columnSuper1Mail = New Global.System.Data.DataColumn("Super1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Mail)
            Me.columnSuper1Address1 = New Global.System.Data.DataColumn("Super1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address1)
            Me.columnSuper1Address2 = New Global.System.Data.DataColumn("Super1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Address2)
            Me.columnSuper1Tel = New Global.System.Data.DataColumn("Super1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Tel)
            Me.columnSuper1Books = New Global.System.Data.DataColumn("Super1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper1Books)
            Me.columnSuper2Quolification = New Global.System.Data.DataColumn("Super2Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Quolification)
            Me.columnSuper2Regist1 = New Global.System.Data.DataColumn("Super2Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist1)
            Me.columnSuper2Num1 = New Global.System.Data.DataColumn("Super2Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num1)
            Me.columnSuper2Name = New Global.System.Data.DataColumn("Super2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Name)
            Me.columnSuper2Office = New Global.System.Data.DataColumn("Super2Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Office)
            Me.columnSuper2Regist2 = New Global.System.Data.DataColumn("Super2Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Regist2)
            Me.columnSuper2Num2 = New Global.System.Data.DataColumn("Super2Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Num2)
            Me.columnSuper2OfficeName = New Global.System.Data.DataColumn("Super2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2OfficeName)
            Me.columnSuper2Mail = New Global.System.Data.DataColumn("Super2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Mail)
            Me.columnSuper2Address1 = New Global.System.Data.DataColumn("Super2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address1)
            Me.columnSuper2Address2 = New Global.System.Data.DataColumn("Super2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Address2)
            Me.columnSuper2Tel = New Global.System.Data.DataColumn("Super2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Tel)
            Me.columnSuper2Books = New Global.System.Data.DataColumn("Super2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper2Books)
            Me.columnSuper3Quolification = New Global.System.Data.DataColumn("Super3Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Quolification)
            Me.columnSuper3Regist1 = New Global.System.Data.DataColumn("Super3Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Regist1)
            Me.columnSuper3Num1 = New Global.System.Data.DataColumn("Super3Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Num1)
            Me.columnSuper3Name = New Global.System.Data.DataColumn("Super3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Name)
            Me.columnSuper3Office = New Global.System.Data.DataColumn("Super3Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Office)
            Me.columnSuper3Regist2 = New Global.System.Data.DataColumn("Super3Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Regist2)
            Me.columnSuper3Num2 = New Global.System.Data.DataColumn("Super3Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Num2)
            Me.columnSuper3OfficeName = New Global.System.Data.DataColumn("Super3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3OfficeName)
            Me.columnSuper3Mail = New Global.System.Data.DataColumn("Super3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Mail)
            Me.columnSuper3Address1 = New Global.System.Data.DataColumn("Super3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Address1)
            Me.columnSuper3Address2 = New Global.System.Data.DataColumn("Super3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Address2)
            Me.columnSuper3Tel = New Global.System.Data.DataColumn("Super3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Tel)
            Me.columnSuper3Books = New Global.System.Data.DataColumn("Super3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper3Books)
            Me.columnSuper4Quolification = New Global.System.Data.DataColumn("Super4Quolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Quolification)
            Me.columnSuper4Regist1 = New Global.System.Data.DataColumn("Super4Regist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Regist1)
            Me.columnSuper4Num1 = New Global.System.Data.DataColumn("Super4Num1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Num1)
            Me.columnSuper4Name = New Global.System.Data.DataColumn("Super4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Name)
            Me.columnSuper4Office = New Global.System.Data.DataColumn("Super4Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Office)
            Me.columnSuper4Regist2 = New Global.System.Data.DataColumn("Super4Regist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Regist2)
            Me.columnSuper4Num2 = New Global.System.Data.DataColumn("Super4Num2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Num2)
            Me.columnSuper4OfficeName = New Global.System.Data.DataColumn("Super4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4OfficeName)
            Me.columnSuper4Mail = New Global.System.Data.DataColumn("Super4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Mail)
            Me.columnSuper4Address1 = New Global.System.Data.DataColumn("Super4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Address1)
            Me.columnSuper4Address2 = New Global.System.Data.DataColumn("Super4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Address2)
            Me.columnSuper4Tel = New Global.System.Data.DataColumn("Super4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Tel)
            Me.columnSuper4Books = New Global.System.Data.DataColumn("Super4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuper4Books)
            Me.columnConstName = New Global.System.Data.DataColumn("ConstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstName)
            Me.columnConstRegist = New Global.System.Data.DataColumn("ConstRegist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstRegist)
            Me.columnConstNum = New Global.System.Data.DataColumn("ConstNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstNum)
            Me.columnConstOfficeName = New Global.System.Data.DataColumn("ConstOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstOfficeName)
            Me.columnConstMail = New Global.System.Data.DataColumn("ConstMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstMail)
            Me.columnConstAddress1 = New Global.System.Data.DataColumn("ConstAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress1)
            Me.columnConstAddress2 = New Global.System.Data.DataColumn("ConstAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAddress2)
            Me.columnConstTel = New Global.System.Data.DataColumn("ConstTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstTel)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table82_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table82_1Row)
        End Function
    End Class
    
    Partial Public Class _Table82_1Row
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table82_1 = CType(Me.Table,_Table82_1DataTable)
        End Sub
    End Class
    
    Partial Public Class Table83DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table83Row
            Get
                Return CType(Me.Rows(index),Table83Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnSiteAreaUse = MyBase.Columns("SiteAreaUse")
            Me.columnBuildingNumber = MyBase.Columns("BuildingNumber")
            Me.columnBuildingUse = MyBase.Columns("BuildingUse")
            Me.columnBuildingStructure1 = MyBase.Columns("BuildingStructure1")
            Me.columnBuildingStructure2 = MyBase.Columns("BuildingStructure2")
            Me.columnBuildingLayer1 = MyBase.Columns("BuildingLayer1")
            Me.columnBuildingLayer2 = MyBase.Columns("BuildingLayer2")
            Me.columnBuildingFloorArea = MyBase.Columns("BuildingFloorArea")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnChangeKind = MyBase.Columns("ChangeKind")
            Me.columnChangeOutline = MyBase.Columns("ChangeOutline")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            Me.columnSiteAreaUse = New Global.System.Data.DataColumn("SiteAreaUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse)
            Me.columnBuildingNumber = New Global.System.Data.DataColumn("BuildingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNumber)
            Me.columnBuildingUse = New Global.System.Data.DataColumn("BuildingUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUse)
            Me.columnBuildingStructure1 = New Global.System.Data.DataColumn("BuildingStructure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure1)
            Me.columnBuildingStructure2 = New Global.System.Data.DataColumn("BuildingStructure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure2)
            Me.columnBuildingLayer1 = New Global.System.Data.DataColumn("BuildingLayer1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer1)
            Me.columnBuildingLayer2 = New Global.System.Data.DataColumn("BuildingLayer2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer2)
            Me.columnBuildingFloorArea = New Global.System.Data.DataColumn("BuildingFloorArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingFloorArea)
            Me.columnBondNumber = New Global.System.Data.DataColumn("BondNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNumber)
            Me.columnBondDateYear = New Global.System.Data.DataColumn("BondDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateYear)
            Me.columnBondDateMonth = New Global.System.Data.DataColumn("BondDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateMonth)
            Me.columnBondDateDay = New Global.System.Data.DataColumn("BondDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDateDay)
            Me.columnBonderName = New Global.System.Data.DataColumn("BonderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonderName)
            Me.columnStartDateYear = New Global.System.Data.DataColumn("StartDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateYear)
            Me.columnStartDateMonth = New Global.System.Data.DataColumn("StartDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateMonth)
            Me.columnStartDateDay = New Global.System.Data.DataColumn("StartDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateDay)
            Me.columnCompletDateYear = New Global.System.Data.DataColumn("CompletDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateYear)
            Me.columnCompletDateMonth = New Global.System.Data.DataColumn("CompletDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateMonth)
            Me.columnCompletDateDay = New Global.System.Data.DataColumn("CompletDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletDateDay)
            Me.columnChangeKind = New Global.System.Data.DataColumn("ChangeKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeKind)
            Me.columnChangeOutline = New Global.System.Data.DataColumn("ChangeOutline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeOutline)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table83Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table83Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table83Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable83 As Table83DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable83 = CType(Me.Table,Table83DataTable)
        End Sub
    End Class
    
    Partial Public Class Table56DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnInstallationAddress1 As Global.System.Data.DataColumn
        
        Private columnInstallationAddress2 As Global.System.Data.DataColumn
        
        Private columnInstallationKana As Global.System.Data.DataColumn
        
        Private columnInstallationName As Global.System.Data.DataColumn
        
        Private columnUse As Global.System.Data.DataColumn
        
        Private columnUsePeriodYear1 As Global.System.Data.DataColumn
        
        Private columnUsePeriodmonth1 As Global.System.Data.DataColumn
        
        Private columnUsePeriodDay1 As Global.System.Data.DataColumn
        
        Private columnUsePeriodYear2 As Global.System.Data.DataColumn
        
        Private columnUsePeriodmonth2 As Global.System.Data.DataColumn
        
        Private columnUsePeriodDay2 As Global.System.Data.DataColumn
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event Table56RowChanged As Table56RowChangeEventHandler
        
        Public Event Table56RowChanging As Table56RowChangeEventHandler
        
        Public Event Table56RowDeleted As Table56RowChangeEventHandler
        
        Public Event Table56RowDeleting As Table56RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table56")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property _ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Item
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property
        
        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property
        
        Friend ReadOnly Property BondNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondNumber
            End Get
        End Property
        
        Friend ReadOnly Property BondDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondDateYear
            End Get
        End Property
        
        Friend ReadOnly Property BondDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property BondDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondDateDay
            End Get
        End Property
        
        Friend ReadOnly Property BonderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonderName
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table56Row
            Get
                Return CType(Me.Rows(index),Table56Row)
            End Get
        End Property
    End Class
    
    Partial Public Class Table2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnDesigner1Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Name As Global.System.Data.DataColumn
        
        Private columnDesigner1Office As Global.System.Data.DataColumn
        
        Private columnDesigner1Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner1OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner1Mail As Global.System.Data.DataColumn
        
        Private columnDesigner1Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner1Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner1Tel As Global.System.Data.DataColumn
        
        Private columnDesigner1Books As Global.System.Data.DataColumn
        
        Private columnDesigner2Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Name As Global.System.Data.DataColumn
        
        Private columnDesigner2Office As Global.System.Data.DataColumn
        
        Private columnDesigner2Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner2OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner2Mail As Global.System.Data.DataColumn
        
        Private columnDesigner2Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner2Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner2Tel As Global.System.Data.DataColumn
        
        Private columnDesigner2Books As Global.System.Data.DataColumn
        
        Private columnDesigner3Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Name As Global.System.Data.DataColumn
        
        Private columnDesigner3Office As Global.System.Data.DataColumn
        
        Private columnDesigner3Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner3OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner3Mail As Global.System.Data.DataColumn
        
        Private columnDesigner3Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner3Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner3Tel As Global.System.Data.DataColumn
        
        Private columnDesigner3Books As Global.System.Data.DataColumn
        
        Private columnDesigner4Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Name As Global.System.Data.DataColumn
        
        Private columnDesigner4Office As Global.System.Data.DataColumn
        
        Private columnDesigner4Regist2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Num2 As Global.System.Data.DataColumn
        
        Private columnDesigner4OfficeName As Global.System.Data.DataColumn
        
        Private columnDesigner4Mail As Global.System.Data.DataColumn
        
        Private columnDesigner4Address1 As Global.System.Data.DataColumn
        
        Private columnDesigner4Address2 As Global.System.Data.DataColumn
        
        Private columnDesigner4Tel As Global.System.Data.DataColumn
        
        Private columnDesigner4Books As Global.System.Data.DataColumn
        
        Private columnDesigner5sw As Global.System.Data.DataColumn
        
        Private columnDesigner5Name As Global.System.Data.DataColumn
        
        Private columnDesigner5Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner6sw As Global.System.Data.DataColumn
        
        Private columnDesigner6Name As Global.System.Data.DataColumn
        
        Private columnDesigner6Quolification As Global.System.Data.DataColumn
        
        Private columnDesigner7sw As Global.System.Data.DataColumn
        
        Private columnDesigner7Name1 As Global.System.Data.DataColumn
        
        Private columnDesigner7Quolification1 As Global.System.Data.DataColumn
        
        Private columnDesigner7Name2 As Global.System.Data.DataColumn
        
        Private columnDesigner7Quolification2 As Global.System.Data.DataColumn
        
        Private columnDesigner7Name3 As Global.System.Data.DataColumn
        
        Private columnDesigner7Quolification3 As Global.System.Data.DataColumn
        
        Private columnDesigner8sw As Global.System.Data.DataColumn
        
        Private columnDesigner8Name1 As Global.System.Data.DataColumn
        
        Private columnDesigner8Quolification1 As Global.System.Data.DataColumn
        
        Private columnDesigner8Name2 As Global.System.Data.DataColumn
        
        Private columnDesigner8Quolification2 As Global.System.Data.DataColumn
        
        Private columnDesigner8Name3 As Global.System.Data.DataColumn
        
        Private columnDesigner8Quolification3 As Global.System.Data.DataColumn
        
        Public Event Table2RowChanged As Table2RowChangeEventHandler
        
        Public Event Table2RowChanging As Table2RowChangeEventHandler
        
        Public Event Table2RowDeleted As Table2RowChangeEventHandler
        
        Public Event Table2RowDeleting As Table2RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table2")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property
        
        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property
        
        Friend ReadOnly Property Designer1QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer1OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer1MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer1TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer1BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner1Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer2QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer2OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer2MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer2TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer2BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner2Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer3QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer3OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner3Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer4QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Regist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer4OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Office
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Regist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Regist2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Num2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Designer4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Mail
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Address1
            End Get
        End Property
        
        Friend ReadOnly Property Designer4Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Address2
            End Get
        End Property
        
        Friend ReadOnly Property Designer4TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Tel
            End Get
        End Property
        
        Friend ReadOnly Property Designer4BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner4Books
            End Get
        End Property
        
        Friend ReadOnly Property Designer5swColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner5sw
            End Get
        End Property
        
        Friend ReadOnly Property Designer5NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner5Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer5QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner5Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer6swColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner6sw
            End Get
        End Property
        
        Friend ReadOnly Property Designer6NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner6Name
            End Get
        End Property
        
        Friend ReadOnly Property Designer6QuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner6Quolification
            End Get
        End Property
        
        Friend ReadOnly Property Designer7swColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7sw
            End Get
        End Property
        
        Friend ReadOnly Property Designer7Name1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7Name1
            End Get
        End Property
        
        Friend ReadOnly Property Designer7Quolification1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7Quolification1
            End Get
        End Property
        
        Friend ReadOnly Property Designer7Name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7Name2
            End Get
        End Property
        
        Friend ReadOnly Property Designer7Quolification2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7Quolification2
            End Get
        End Property
        
        Friend ReadOnly Property Designer7Name3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7Name3
            End Get
        End Property
        
        Friend ReadOnly Property Designer7Quolification3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner7Quolification3
            End Get
        End Property
        
        Friend ReadOnly Property Designer8swColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8sw
            End Get
        End Property
        
        Friend ReadOnly Property Designer8Name1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8Name1
            End Get
        End Property
        
        Friend ReadOnly Property Designer8Quolification1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8Quolification1
            End Get
        End Property
        
        Friend ReadOnly Property Designer8Name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8Name2
            End Get
        End Property
        
        Friend ReadOnly Property Designer8Quolification2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8Quolification2
            End Get
        End Property
        
        Friend ReadOnly Property Designer8Name3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8Name3
            End Get
        End Property
        
        Friend ReadOnly Property Designer8Quolification3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesigner8Quolification3
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table2Row
            Get
                Return CType(Me.Rows(index),Table2Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnOwnerKana = MyBase.Columns("OwnerKana")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerMail = MyBase.Columns("OwnerMail")
            Me.columnOwnerAddress1 = MyBase.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = MyBase.Columns("OwnerAddress2")
            Me.columnOwnerTel = MyBase.Columns("OwnerTel")
            Me.columnRepreQuolification = MyBase.Columns("RepreQuolification")
            Me.columnRepreRegist1 = MyBase.Columns("RepreRegist1")
            Me.columnRepreNum1 = MyBase.Columns("RepreNum1")
            Me.columnRepreName = MyBase.Columns("RepreName")
            Me.columnRepreOffice = MyBase.Columns("RepreOffice")
            Me.columnRepreRegist2 = MyBase.Columns("RepreRegist2")
            Me.columnRepreNum2 = MyBase.Columns("RepreNum2")
            Me.columnRepreOfficeName = MyBase.Columns("RepreOfficeName")
            Me.columnRepreMail = MyBase.Columns("RepreMail")
            Me.columnRepreAddress1 = MyBase.Columns("RepreAddress1")
            Me.columnRepreAddress2 = MyBase.Columns("RepreAddress2")
            Me.columnRepreTel = MyBase.Columns("RepreTel")
            Me.columnDesigner1Quolification = MyBase.Columns("Designer1Quolification")
            Me.columnDesigner1Regist1 = MyBase.Columns("Designer1Regist1")
            Me.columnDesigner1Num1 = MyBase.Columns("Designer1Num1")
            Me.columnDesigner1Name = MyBase.Columns("Designer1Name")
            Me.columnDesigner1Office = MyBase.Columns("Designer1Office")
            Me.columnDesigner1Regist2 = MyBase.Columns("Designer1Regist2")
            Me.columnDesigner1Num2 = MyBase.Columns("Designer1Num2")
            Me.columnDesigner1OfficeName = MyBase.Columns("Designer1OfficeName")
            Me.columnDesigner1Mail = MyBase.Columns("Designer1Mail")
            Me.columnDesigner1Address1 = MyBase.Columns("Designer1Address1")
            Me.columnDesigner1Address2 = MyBase.Columns("Designer1Address2")
            Me.columnDesigner1Tel = MyBase.Columns("Designer1Tel")
            Me.columnDesigner1Books = MyBase.Columns("Designer1Books")
            Me.columnDesigner2Quolification = MyBase.Columns("Designer2Quolification")
            Me.columnDesigner2Regist1 = MyBase.Columns("Designer2Regist1")
            Me.columnDesigner2Num1 = MyBase.Columns("Designer2Num1")
            Me.columnDesigner2Name = MyBase.Columns("Designer2Name")
            Me.columnDesigner2Office = MyBase.Columns("Designer2Office")
            Me.columnDesigner2Regist2 = MyBase.Columns("Designer2Regist2")
            Me.columnDesigner2Num2 = MyBase.Columns("Designer2Num2")
            Me.columnDesigner2OfficeName = MyBase.Columns("Designer2OfficeName")
            Me.columnDesigner2Mail = MyBase.Columns("Designer2Mail")
            Me.columnDesigner2Address1 = MyBase.Columns("Designer2Address1")
            Me.columnDesigner2Address2 = MyBase.Columns("Designer2Address2")
            Me.columnDesigner2Tel = MyBase.Columns("Designer2Tel")
            Me.columnDesigner2Books = MyBase.Columns("Designer2Books")
            Me.columnDesigner3Quolification = MyBase.Columns("Designer3Quolification")
            Me.columnDesigner3Regist1 = MyBase.Columns("Designer3Regist1")
            Me.columnDesigner3Num1 = MyBase.Columns("Designer3Num1")
            Me.columnDesigner3Name = MyBase.Columns("Designer3Name")
            Me.columnDesigner3Office = MyBase.Columns("Designer3Office")
            Me.columnDesigner3Regist2 = MyBase.Columns("Designer3Regist2")
            Me.columnDesigner3Num2 = MyBase.Columns("Designer3Num2")
            Me.columnDesigner3OfficeName = MyBase.Columns("Designer3OfficeName")
            Me.columnDesigner3Mail = MyBase.Columns("Designer3Mail")
            Me.columnDesigner3Address1 = MyBase.Columns("Designer3Address1")
            Me.columnDesigner3Address2 = MyBase.Columns("Designer3Address2")
            Me.columnDesigner3Tel = MyBase.Columns("Designer3Tel")
            Me.columnDesigner3Books = MyBase.Columns("Designer3Books")
            Me.columnDesigner4Quolification = MyBase.Columns("Designer4Quolification")
            Me.columnDesigner4Regist1 = MyBase.Columns("Designer4Regist1")
            Me.columnDesigner4Num1 = MyBase.Columns("Designer4Num1")
            Me.columnDesigner4Name = MyBase.Columns("Designer4Name")
            Me.columnDesigner4Office = MyBase.Columns("Designer4Office")
            Me.columnDesigner4Regist2 = MyBase.Columns("Designer4Regist2")
            Me.columnDesigner4Num2 = MyBase.Columns("Designer4Num2")
            Me.columnDesigner4OfficeName = MyBase.Columns("Designer4OfficeName")
            Me.columnDesigner4Mail = MyBase.Columns("Designer4Mail")
            Me.columnDesigner4Address1 = MyBase.Columns("Designer4Address1")
            Me.columnDesigner4Address2 = MyBase.Columns("Designer4Address2")
            Me.columnDesigner4Tel = MyBase.Columns("Designer4Tel")
            Me.columnDesigner4Books = MyBase.Columns("Designer4Books")
            Me.columnDesigner5sw = MyBase.Columns("Designer5sw")
            Me.columnDesigner5Name = MyBase.Columns("Designer5Name")
            Me.columnDesigner5Quolification = MyBase.Columns("Designer5Quolification")
            Me.columnDesigner6sw = MyBase.Columns("Designer6sw")
            Me.columnDesigner6Name = MyBase.Columns("Designer6Name")
            Me.columnDesigner6Quolification = MyBase.Columns("Designer6Quolification")
            Me.columnDesigner7sw = MyBase.Columns("Designer7sw")
            Me.columnDesigner7Name1 = MyBase.Columns("Designer7Name1")
            Me.columnDesigner7Quolification1 = MyBase.Columns("Designer7Quolification1")
            Me.columnDesigner7Name2 = MyBase.Columns("Designer7Name2")
            Me.columnDesigner7Quolification2 = MyBase.Columns("Designer7Quolification2")
            Me.columnDesigner7Name3 = MyBase.Columns("Designer7Name3")
            Me.columnDesigner7Quolification3 = MyBase.Columns("Designer7Quolification3")
            Me.columnDesigner8sw = MyBase.Columns("Designer8sw")
            Me.columnDesigner8Name1 = MyBase.Columns("Designer8Name1")
            Me.columnDesigner8Quolification1 = MyBase.Columns("Designer8Quolification1")
            Me.columnDesigner8Name2 = MyBase.Columns("Designer8Name2")
            Me.columnDesigner8Quolification2 = MyBase.Columns("Designer8Quolification2")
            Me.columnDesigner8Name3 = MyBase.Columns("Designer8Name3")
            Me.columnDesigner8Quolification3 = MyBase.Columns("Designer8Quolification3")
        End Sub
    End Class
    
    Partial Public Class Table3DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnCityPlan As Global.System.Data.DataColumn
        
        Private columnFire As Global.System.Data.DataColumn
        
        Private columnOtherAddress As Global.System.Data.DataColumn
        
        Private columnLoadWidth As Global.System.Data.DataColumn
        
        Private columnLoadLength As Global.System.Data.DataColumn
        
        Private columnSiteArea0101 As Global.System.Data.DataColumn
        
        Private columnSiteArea0102 As Global.System.Data.DataColumn
        
        Private columnSiteArea0103 As Global.System.Data.DataColumn
        
        Private columnSiteArea0104 As Global.System.Data.DataColumn
        
        Private columnSiteArea0201 As Global.System.Data.DataColumn
        
        Private columnSiteArea0202 As Global.System.Data.DataColumn
        
        Private columnSiteArea0203 As Global.System.Data.DataColumn
        
        Private columnSiteArea0204 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse01 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse02 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse03 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse04 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity1 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity2 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity3 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity4 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio1 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio2 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio3 As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio4 As Global.System.Data.DataColumn
        
        Private columnSiteAreaCapacity As Global.System.Data.DataColumn
        
        Private columnSiteAreaRatio As Global.System.Data.DataColumn
        
        Private columnSiteAreaNote As Global.System.Data.DataColumn
        
        Private columnMainUseClass As Global.System.Data.DataColumn
        
        Private columnMainUseName As Global.System.Data.DataColumn
        
        Private columnConstClass As Global.System.Data.DataColumn
        
        Private columnConstAreaArea1 As Global.System.Data.DataColumn
        
        Private columnConstAreaArea2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaAll1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaAll2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaUnder1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaUnder2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCommon1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaCommon2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaGarage1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaGarage2 As Global.System.Data.DataColumn
        
        Private columnTotalAreaResidence1 As Global.System.Data.DataColumn
        
        Private columnTotalAreaResidence2 As Global.System.Data.DataColumn
        
        Private columnBuildingNumb As Global.System.Data.DataColumn
        
        Private columnBuildingOther As Global.System.Data.DataColumn
        
        Private columnBuildingHeight1 As Global.System.Data.DataColumn
        
        Private columnBuildingHeight2 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0101 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0102 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0201 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer0202 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure1 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure2 As Global.System.Data.DataColumn
        
        Private columnSpecialCase As Global.System.Data.DataColumn
        
        Private columnSpecialCaseClass As Global.System.Data.DataColumn
        
        Private columnPermission As Global.System.Data.DataColumn
        
        Private columnPermission2 As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnSpecDate01Num As Global.System.Data.DataColumn
        
        Private columnSpecDate01Year As Global.System.Data.DataColumn
        
        Private columnSpecDate01Month As Global.System.Data.DataColumn
        
        Private columnSpecDate01Day As Global.System.Data.DataColumn
        
        Private columnSpecDate01Name As Global.System.Data.DataColumn
        
        Private columnSpecDate02Num As Global.System.Data.DataColumn
        
        Private columnSpecDate02Year As Global.System.Data.DataColumn
        
        Private columnSpecDate02Month As Global.System.Data.DataColumn
        
        Private columnSpecDate02Day As Global.System.Data.DataColumn
        
        Private columnSpecDate02Name As Global.System.Data.DataColumn
        
        Private columnSpecDate03Num As Global.System.Data.DataColumn
        
        Private columnSpecDate03Year As Global.System.Data.DataColumn
        
        Private columnSpecDate03Month As Global.System.Data.DataColumn
        
        Private columnSpecDate03Day As Global.System.Data.DataColumn
        
        Private columnSpecDate03Name As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnFire4 As Global.System.Data.DataColumn
        
        Private columnFire4Name As Global.System.Data.DataColumn
        
        Public Event Table3RowChanged As Table3RowChangeEventHandler
        
        Public Event Table3RowChanging As Table3RowChangeEventHandler
        
        Public Event Table3RowDeleted As Table3RowChangeEventHandler
        
        Public Event Table3RowDeleting As Table3RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table3")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property Address0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0101
            End Get
        End Property
        
        Friend ReadOnly Property Address0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0102
            End Get
        End Property
        
        Friend ReadOnly Property Address0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0201
            End Get
        End Property
        
        Friend ReadOnly Property Address0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0202
            End Get
        End Property
        
        Friend ReadOnly Property CityPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityPlan
            End Get
        End Property
        
        Friend ReadOnly Property FireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire
            End Get
        End Property
        
        Friend ReadOnly Property OtherAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherAddress
            End Get
        End Property
        
        Friend ReadOnly Property LoadWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadWidth
            End Get
        End Property
        
        Friend ReadOnly Property LoadLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadLength
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0101
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0102
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0103Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0103
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0104Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0104
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0201
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0202
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0203
            End Get
        End Property
        
        Friend ReadOnly Property SiteArea0204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea0204
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse01
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse02
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse03
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUse04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse04
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity1
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity2
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity3
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacity4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity4
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio1
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio2
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio3
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio4
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaCapacity
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaRatio
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaNote
            End Get
        End Property
        
        Friend ReadOnly Property MainUseClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseClass
            End Get
        End Property
        
        Friend ReadOnly Property MainUseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseName
            End Get
        End Property
        
        Friend ReadOnly Property ConstClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstClass
            End Get
        End Property
        
        Friend ReadOnly Property ConstAreaArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAreaArea1
            End Get
        End Property
        
        Friend ReadOnly Property ConstAreaArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAreaArea2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaAll1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaAll1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaAll2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaAll2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaUnder1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaUnder1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaUnder2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaUnder2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaCommon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaCommon1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaCommon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaCommon2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaGarage1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaGarage1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaGarage2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaGarage2
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaResidence1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaResidence1
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaResidence2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAreaResidence2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingNumbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingNumb
            End Get
        End Property
        
        Friend ReadOnly Property BuildingOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingOther
            End Get
        End Property
        
        Friend ReadOnly Property BuildingHeight1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingHeight1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingHeight2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingHeight2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayer0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer0101
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayer0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer0102
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayer0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer0201
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayer0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer0202
            End Get
        End Property
        
        Friend ReadOnly Property BuildingStructure1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingStructure1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingStructure2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingStructure2
            End Get
        End Property
        
        Friend ReadOnly Property SpecialCaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialCase
            End Get
        End Property
        
        Friend ReadOnly Property SpecialCaseClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialCaseClass
            End Get
        End Property
        
        Friend ReadOnly Property PermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermission
            End Get
        End Property
        
        Friend ReadOnly Property Permission2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermission2
            End Get
        End Property
        
        Friend ReadOnly Property StartDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateYear
            End Get
        End Property
        
        Friend ReadOnly Property StartDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property StartDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateDay
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateYear
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateDay
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Num
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Year
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Month
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Day
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate01NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate01Name
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Num
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Year
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Month
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Day
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate02NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate02Name
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate03NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate03Num
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate03YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate03Year
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate03MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate03Month
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate03DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate03Day
            End Get
        End Property
        
        Friend ReadOnly Property SpecDate03NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecDate03Name
            End Get
        End Property
        
        Friend ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Friend ReadOnly Property Fire4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire4
            End Get
        End Property
        
        Friend ReadOnly Property Fire4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFire4Name
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table3Row
            Get
                Return CType(Me.Rows(index),Table3Row)
            End Get
        End Property
    End Class
    
    Partial Public Class Table62DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnOwnerKana As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnRepreQuolification As Global.System.Data.DataColumn
        
        Private columnRepreRegist1 As Global.System.Data.DataColumn
        
        Private columnRepreNum1 As Global.System.Data.DataColumn
        
        Private columnRepreName As Global.System.Data.DataColumn
        
        Private columnRepreOffice As Global.System.Data.DataColumn
        
        Private columnRepreRegist2 As Global.System.Data.DataColumn
        
        Private columnRepreNum2 As Global.System.Data.DataColumn
        
        Private columnRepreOfficeName As Global.System.Data.DataColumn
        
        Private columnRepreMail As Global.System.Data.DataColumn
        
        Private columnRepreAddress1 As Global.System.Data.DataColumn
        
        Private columnRepreAddress2 As Global.System.Data.DataColumn
        
        Private columnRepreTel As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnInstallationKana As Global.System.Data.DataColumn
        
        Private columnInstallationName As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnUse As Global.System.Data.DataColumn
        
        Private columnBuildingStructure1 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure2 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer1 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer2 As Global.System.Data.DataColumn
        
        Private columnSiteArea As Global.System.Data.DataColumn
        
        Private columnConstAreaArea As Global.System.Data.DataColumn
        
        Private columnTotalArea As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnUsePeriodYear1 As Global.System.Data.DataColumn
        
        Private columnUsePeriodmonth1 As Global.System.Data.DataColumn
        
        Private columnUsePeriodDay1 As Global.System.Data.DataColumn
        
        Private columnUsePeriodYear2 As Global.System.Data.DataColumn
        
        Private columnUsePeriodmonth2 As Global.System.Data.DataColumn
        
        Private columnUsePeriodDay2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnTemporaryUseNum As Global.System.Data.DataColumn
        
        Private columnTemporaryUseYear As Global.System.Data.DataColumn
        
        Private columnTemporaryUseMonth As Global.System.Data.DataColumn
        
        Private columnTemporaryUseDay As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event Table62RowChanged As Table62RowChangeEventHandler
        
        Public Event Table62RowChanging As Table62RowChangeEventHandler
        
        Public Event Table62RowDeleted As Table62RowChangeEventHandler
        
        Public Event Table62RowDeleting As Table62RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table62")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property OwnerKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerKana
            End Get
        End Property
        
        Friend ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Friend ReadOnly Property OwnerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerMail
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        Friend ReadOnly Property RepreQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreQuolification
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum1
            End Get
        End Property
        
        Friend ReadOnly Property RepreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreName
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOffice
            End Get
        End Property
        
        Friend ReadOnly Property RepreRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreRegist2
            End Get
        End Property
        
        Friend ReadOnly Property RepreNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreNum2
            End Get
        End Property
        
        Friend ReadOnly Property RepreOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property RepreMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreMail
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress1
            End Get
        End Property
        
        Friend ReadOnly Property RepreAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreAddress2
            End Get
        End Property
        
        Friend ReadOnly Property RepreTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreTel
            End Get
        End Property
        
        Friend ReadOnly Property Address0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0101
            End Get
        End Property
        
        Friend ReadOnly Property Address0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress0102
            End Get
        End Property
        
        Friend ReadOnly Property InstallationKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationKana
            End Get
        End Property
        
        Friend ReadOnly Property InstallationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationName
            End Get
        End Property
        
        Friend ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        Friend ReadOnly Property UseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUse
            End Get
        End Property
        
        Friend ReadOnly Property BuildingStructure1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingStructure1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingStructure2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingStructure2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer2
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteArea
            End Get
        End Property
        
        Friend ReadOnly Property ConstAreaAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstAreaArea
            End Get
        End Property
        
        Friend ReadOnly Property TotalAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalArea
            End Get
        End Property
        
        Friend ReadOnly Property StartDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateYear
            End Get
        End Property
        
        Friend ReadOnly Property StartDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property StartDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateDay
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateYear
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property CompletDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletDateDay
            End Get
        End Property
        
        Friend ReadOnly Property UsePeriodYear1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePeriodYear1
            End Get
        End Property
        
        Friend ReadOnly Property UsePeriodmonth1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePeriodmonth1
            End Get
        End Property
        
        Friend ReadOnly Property UsePeriodDay1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePeriodDay1
            End Get
        End Property
        
        Friend ReadOnly Property UsePeriodYear2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePeriodYear2
            End Get
        End Property
        
        Friend ReadOnly Property UsePeriodmonth2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePeriodmonth2
            End Get
        End Property
        
        Friend ReadOnly Property UsePeriodDay2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePeriodDay2
            End Get
        End Property
        
        Friend ReadOnly Property BondNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondNumber
            End Get
        End Property
        
        Friend ReadOnly Property BondDateYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondDateYear
            End Get
        End Property
        
        Friend ReadOnly Property BondDateMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondDateMonth
            End Get
        End Property
        
        Friend ReadOnly Property BondDateDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondDateDay
            End Get
        End Property
        
        Friend ReadOnly Property BonderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonderName
            End Get
        End Property
        
        Friend ReadOnly Property TemporaryUseNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporaryUseNum
            End Get
        End Property
        
        Friend ReadOnly Property TemporaryUseYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporaryUseYear
            End Get
        End Property
        
        Friend ReadOnly Property TemporaryUseMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporaryUseMonth
            End Get
        End Property
        
        Friend ReadOnly Property TemporaryUseDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporaryUseDay
            End Get
        End Property
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table62Row
            Get
                Return CType(Me.Rows(index),Table62Row)
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnOwnerKana = MyBase.Columns("OwnerKana")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerMail = MyBase.Columns("OwnerMail")
            Me.columnOwnerAddress1 = MyBase.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = MyBase.Columns("OwnerAddress2")
            Me.columnOwnerTel = MyBase.Columns("OwnerTel")
            Me.columnRepreQuolification = MyBase.Columns("RepreQuolification")
            Me.columnRepreRegist1 = MyBase.Columns("RepreRegist1")
            Me.columnRepreNum1 = MyBase.Columns("RepreNum1")
            Me.columnRepreName = MyBase.Columns("RepreName")
            Me.columnRepreOffice = MyBase.Columns("RepreOffice")
            Me.columnRepreRegist2 = MyBase.Columns("RepreRegist2")
            Me.columnRepreNum2 = MyBase.Columns("RepreNum2")
            Me.columnRepreOfficeName = MyBase.Columns("RepreOfficeName")
            Me.columnRepreMail = MyBase.Columns("RepreMail")
            Me.columnRepreAddress1 = MyBase.Columns("RepreAddress1")
            Me.columnRepreAddress2 = MyBase.Columns("RepreAddress2")
            Me.columnRepreTel = MyBase.Columns("RepreTel")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnInstallationKana = MyBase.Columns("InstallationKana")
            Me.columnInstallationName = MyBase.Columns("InstallationName")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnUse = MyBase.Columns("Use")
            Me.columnBuildingStructure1 = MyBase.Columns("BuildingStructure1")
            Me.columnBuildingStructure2 = MyBase.Columns("BuildingStructure2")
            Me.columnBuildingLayer1 = MyBase.Columns("BuildingLayer1")
            Me.columnBuildingLayer2 = MyBase.Columns("BuildingLayer2")
            Me.columnSiteArea = MyBase.Columns("SiteArea")
            Me.columnConstAreaArea = MyBase.Columns("ConstAreaArea")
            Me.columnTotalArea = MyBase.Columns("TotalArea")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnUsePeriodYear1 = MyBase.Columns("UsePeriodYear1")
            Me.columnUsePeriodmonth1 = MyBase.Columns("UsePeriodmonth1")
            Me.columnUsePeriodDay1 = MyBase.Columns("UsePeriodDay1")
            Me.columnUsePeriodYear2 = MyBase.Columns("UsePeriodYear2")
            Me.columnUsePeriodmonth2 = MyBase.Columns("UsePeriodmonth2")
            Me.columnUsePeriodDay2 = MyBase.Columns("UsePeriodDay2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnTemporaryUseNum = MyBase.Columns("TemporaryUseNum")
            Me.columnTemporaryUseYear = MyBase.Columns("TemporaryUseYear")
            Me.columnTemporaryUseMonth = MyBase.Columns("TemporaryUseMonth")
            Me.columnTemporaryUseDay = MyBase.Columns("TemporaryUseDay")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table0RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table0Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table0Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table0Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table12RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table12Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table12Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table12Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table12_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table12_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table12_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table12_1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table14RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table14Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table14Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table14Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table51RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table51Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table51Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table51Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table65RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table65Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table65Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table65Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table67RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table67Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table67Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table67Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table67_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table67_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table67_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table67_1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table90RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table90Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table90Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table90Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table5RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table5Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table5Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table5Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table4Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table4Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table72RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table72Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table72Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table72Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table73RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table73Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table73Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table73Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table73_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table73_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table73_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table73_1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table27RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table27Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table27Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table27Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table83RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table83Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table83Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table83Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table56RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table56Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table56Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table56Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
