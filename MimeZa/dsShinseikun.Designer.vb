'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Private tableTable0 As Table0DataTable
    
    Private tableTable23 As Table23DataTable
    
    Private tableTable12 As Table12DataTable
    
    Private table_Table12_1 As _Table12_1DataTable
    
    Private tableTable14 As Table14DataTable
    
    Private table_Table14_1 As _Table14_1DataTable
    
    Private tableTable51 As Table51DataTable
    
    Private tableTable52 As Table52DataTable
    
    Private tableTable65 As Table65DataTable
    
    Private table_Table65_1 As _Table65_1DataTable
    
    Private tableTable67 As Table67DataTable
    
    Private table_Table67_1 As _Table67_1DataTable
    
    Private tableTable90 As Table90DataTable
    
    Private tableTable19 As Table19DataTable
    
    Private tableTable20 As Table20DataTable
    
    Private tableTable17 As Table17DataTable
    
    Private tableTable18 As Table18DataTable
    
    Private tableTable5 As Table5DataTable
    
    Private tableTable16 As Table16DataTable
    
    Private tableTable4 As Table4DataTable
    
    Private tableTable71 As Table71DataTable
    
    Private tableTable72 As Table72DataTable
    
    Private tableTable73 As Table73DataTable
    
    Private table_Table73_1 As _Table73_1DataTable
    
    Private tableTable74 As Table74DataTable
    
    Private tableTable75 As Table75DataTable
    
    Private tableTable76 As Table76DataTable
    
    Private tableTable77 As Table77DataTable
    
    Private tableTable26 As Table26DataTable
    
    Private tableTable27 As Table27DataTable
    
    Private tableTable28 As Table28DataTable
    
    Private tableTable29 As Table29DataTable
    
    Private table_Table2_1 As _Table2_1DataTable
    
    Private table_Table2_2 As _Table2_2DataTable
    
    Private tableTable81 As Table81DataTable
    
    Private tableTable82 As Table82DataTable
    
    Private table_Table82_1 As _Table82_1DataTable
    
    Private tableTable83 As Table83DataTable
    
    Private tableTable53 As Table53DataTable
    
    Private tableTable54 As Table54DataTable
    
    Private tableTable1 As Table1DataTable
    
    Private tableTable55 As Table55DataTable
    
    Private tableTable56 As Table56DataTable
    
    Private tableTable2 As Table2DataTable
    
    Private tableTable3 As Table3DataTable
    
    Private tableTable61 As Table61DataTable
    
    Private tableTable62 As Table62DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Table0")) Is Nothing) Then
                Me.Tables.Add(New Table0DataTable(CType(ds.Tables("Table0"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table23")) Is Nothing) Then
                Me.Tables.Add(New Table23DataTable(CType(ds.Tables("Table23"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table12")) Is Nothing) Then
                Me.Tables.Add(New Table12DataTable(CType(ds.Tables("Table12"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table12-1")) Is Nothing) Then
                Me.Tables.Add(New _Table12_1DataTable(CType(ds.Tables("Table12-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table14")) Is Nothing) Then
                Me.Tables.Add(New Table14DataTable(CType(ds.Tables("Table14"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table14-1")) Is Nothing) Then
                Me.Tables.Add(New _Table14_1DataTable(CType(ds.Tables("Table14-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table51")) Is Nothing) Then
                Me.Tables.Add(New Table51DataTable(CType(ds.Tables("Table51"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table52")) Is Nothing) Then
                Me.Tables.Add(New Table52DataTable(CType(ds.Tables("Table52"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table65")) Is Nothing) Then
                Me.Tables.Add(New Table65DataTable(CType(ds.Tables("Table65"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table65-1")) Is Nothing) Then
                Me.Tables.Add(New _Table65_1DataTable(CType(ds.Tables("Table65-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table67")) Is Nothing) Then
                Me.Tables.Add(New Table67DataTable(CType(ds.Tables("Table67"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table67-1")) Is Nothing) Then
                Me.Tables.Add(New _Table67_1DataTable(CType(ds.Tables("Table67-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table90")) Is Nothing) Then
                Me.Tables.Add(New Table90DataTable(CType(ds.Tables("Table90"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table19")) Is Nothing) Then
                Me.Tables.Add(New Table19DataTable(CType(ds.Tables("Table19"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table20")) Is Nothing) Then
                Me.Tables.Add(New Table20DataTable(CType(ds.Tables("Table20"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table17")) Is Nothing) Then
                Me.Tables.Add(New Table17DataTable(CType(ds.Tables("Table17"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table18")) Is Nothing) Then
                Me.Tables.Add(New Table18DataTable(CType(ds.Tables("Table18"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table5")) Is Nothing) Then
                Me.Tables.Add(New Table5DataTable(CType(ds.Tables("Table5"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table16")) Is Nothing) Then
                Me.Tables.Add(New Table16DataTable(CType(ds.Tables("Table16"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table4")) Is Nothing) Then
                Me.Tables.Add(New Table4DataTable(CType(ds.Tables("Table4"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table71")) Is Nothing) Then
                Me.Tables.Add(New Table71DataTable(CType(ds.Tables("Table71"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table72")) Is Nothing) Then
                Me.Tables.Add(New Table72DataTable(CType(ds.Tables("Table72"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table73")) Is Nothing) Then
                Me.Tables.Add(New Table73DataTable(CType(ds.Tables("Table73"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table73-1")) Is Nothing) Then
                Me.Tables.Add(New _Table73_1DataTable(CType(ds.Tables("Table73-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table74")) Is Nothing) Then
                Me.Tables.Add(New Table74DataTable(CType(ds.Tables("Table74"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table75")) Is Nothing) Then
                Me.Tables.Add(New Table75DataTable(CType(ds.Tables("Table75"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table76")) Is Nothing) Then
                Me.Tables.Add(New Table76DataTable(CType(ds.Tables("Table76"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table77")) Is Nothing) Then
                Me.Tables.Add(New Table77DataTable(CType(ds.Tables("Table77"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table26")) Is Nothing) Then
                Me.Tables.Add(New Table26DataTable(CType(ds.Tables("Table26"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table27")) Is Nothing) Then
                Me.Tables.Add(New Table27DataTable(CType(ds.Tables("Table27"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table28")) Is Nothing) Then
                Me.Tables.Add(New Table28DataTable(CType(ds.Tables("Table28"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table29")) Is Nothing) Then
                Me.Tables.Add(New Table29DataTable(CType(ds.Tables("Table29"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table2-1")) Is Nothing) Then
                Me.Tables.Add(New _Table2_1DataTable(CType(ds.Tables("Table2-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table2-2")) Is Nothing) Then
                Me.Tables.Add(New _Table2_2DataTable(CType(ds.Tables("Table2-2"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table81")) Is Nothing) Then
                Me.Tables.Add(New Table81DataTable(CType(ds.Tables("Table81"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table82")) Is Nothing) Then
                Me.Tables.Add(New Table82DataTable(CType(ds.Tables("Table82"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table82-1")) Is Nothing) Then
                Me.Tables.Add(New _Table82_1DataTable(CType(ds.Tables("Table82-1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table83")) Is Nothing) Then
                Me.Tables.Add(New Table83DataTable(CType(ds.Tables("Table83"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table53")) Is Nothing) Then
                Me.Tables.Add(New Table53DataTable(CType(ds.Tables("Table53"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table54")) Is Nothing) Then
                Me.Tables.Add(New Table54DataTable(CType(ds.Tables("Table54"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table1")) Is Nothing) Then
                Me.Tables.Add(New Table1DataTable(CType(ds.Tables("Table1"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table55")) Is Nothing) Then
                Me.Tables.Add(New Table55DataTable(CType(ds.Tables("Table55"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table56")) Is Nothing) Then
                Me.Tables.Add(New Table56DataTable(CType(ds.Tables("Table56"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table2")) Is Nothing) Then
                Me.Tables.Add(New Table2DataTable(CType(ds.Tables("Table2"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table3")) Is Nothing) Then
                Me.Tables.Add(New Table3DataTable(CType(ds.Tables("Table3"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table61")) Is Nothing) Then
                Me.Tables.Add(New Table61DataTable(CType(ds.Tables("Table61"),Global.System.Data.DataTable)))
            End If
            If (Not (ds.Tables("Table62")) Is Nothing) Then
                Me.Tables.Add(New Table62DataTable(CType(ds.Tables("Table62"),Global.System.Data.DataTable)))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table0() As Table0DataTable
        Get
            Return Me.tableTable0
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table23() As Table23DataTable
        Get
            Return Me.tableTable23
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table12() As Table12DataTable
        Get
            Return Me.tableTable12
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table12_1() As _Table12_1DataTable
        Get
            Return Me.table_Table12_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table14() As Table14DataTable
        Get
            Return Me.tableTable14
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table14_1() As _Table14_1DataTable
        Get
            Return Me.table_Table14_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table51() As Table51DataTable
        Get
            Return Me.tableTable51
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table52() As Table52DataTable
        Get
            Return Me.tableTable52
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table65() As Table65DataTable
        Get
            Return Me.tableTable65
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table65_1() As _Table65_1DataTable
        Get
            Return Me.table_Table65_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table67() As Table67DataTable
        Get
            Return Me.tableTable67
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table67_1() As _Table67_1DataTable
        Get
            Return Me.table_Table67_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table90() As Table90DataTable
        Get
            Return Me.tableTable90
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table19() As Table19DataTable
        Get
            Return Me.tableTable19
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table20() As Table20DataTable
        Get
            Return Me.tableTable20
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table17() As Table17DataTable
        Get
            Return Me.tableTable17
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table18() As Table18DataTable
        Get
            Return Me.tableTable18
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table5() As Table5DataTable
        Get
            Return Me.tableTable5
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table16() As Table16DataTable
        Get
            Return Me.tableTable16
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table4() As Table4DataTable
        Get
            Return Me.tableTable4
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table71() As Table71DataTable
        Get
            Return Me.tableTable71
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table72() As Table72DataTable
        Get
            Return Me.tableTable72
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table73() As Table73DataTable
        Get
            Return Me.tableTable73
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table73_1() As _Table73_1DataTable
        Get
            Return Me.table_Table73_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table74() As Table74DataTable
        Get
            Return Me.tableTable74
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table75() As Table75DataTable
        Get
            Return Me.tableTable75
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table76() As Table76DataTable
        Get
            Return Me.tableTable76
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table77() As Table77DataTable
        Get
            Return Me.tableTable77
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table26() As Table26DataTable
        Get
            Return Me.tableTable26
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table27() As Table27DataTable
        Get
            Return Me.tableTable27
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table28() As Table28DataTable
        Get
            Return Me.tableTable28
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table29() As Table29DataTable
        Get
            Return Me.tableTable29
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table2_1() As _Table2_1DataTable
        Get
            Return Me.table_Table2_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table2_2() As _Table2_2DataTable
        Get
            Return Me.table_Table2_2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table81() As Table81DataTable
        Get
            Return Me.tableTable81
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table82() As Table82DataTable
        Get
            Return Me.tableTable82
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Table82_1() As _Table82_1DataTable
        Get
            Return Me.table_Table82_1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table83() As Table83DataTable
        Get
            Return Me.tableTable83
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table53() As Table53DataTable
        Get
            Return Me.tableTable53
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table54() As Table54DataTable
        Get
            Return Me.tableTable54
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table1() As Table1DataTable
        Get
            Return Me.tableTable1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table55() As Table55DataTable
        Get
            Return Me.tableTable55
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table56() As Table56DataTable
        Get
            Return Me.tableTable56
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table2() As Table2DataTable
        Get
            Return Me.tableTable2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table3() As Table3DataTable
        Get
            Return Me.tableTable3
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table61() As Table61DataTable
        Get
            Return Me.tableTable61
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table62() As Table62DataTable
        Get
            Return Me.tableTable62
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsShinseikun = CType(MyBase.Clone,dsShinseikun)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
