Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class dsMail
    Inherits Global.System.Data.DataSet
    
    Private table郵便番号テーブル As 郵便番号テーブルDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 郵便番号テーブル() As 郵便番号テーブルDataTable
        Get
            Return Me.table郵便番号テーブル
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsMail"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsMail.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.table郵便番号テーブル = New 郵便番号テーブルDataTable
        MyBase.Tables.Add(Me.table郵便番号テーブル)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class 郵便番号テーブルDataTable
        Inherits Global.System.Data.DataTable
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column住所 As Global.System.Data.DataColumn
        
        Private column都道府県 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("郵便番号テーブル")
            Me.InitClass
        End Sub
        
        Private Sub InitClass()
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column住所 = New Global.System.Data.DataColumn("住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所)
            Me.column都道府県 = New Global.System.Data.DataColumn("都道府県", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column郵便番号}, true))
            Me.column郵便番号.AllowDBNull = false
            Me.column郵便番号.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 郵便番号テーブルRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(郵便番号テーブルRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class 郵便番号テーブルRow
        Inherits Global.System.Data.DataRow
        
        Private table郵便番号テーブル As 郵便番号テーブルDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table郵便番号テーブル = CType(Me.Table,郵便番号テーブルDataTable)
        End Sub
    End Class
End Class
