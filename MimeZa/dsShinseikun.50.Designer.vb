Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnDesigner As Global.System.Data.DataColumn
        
        Private columnDesigner2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table1")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table1Row
            Get
                Return CType(Me.Rows(index),Table1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnDesigner = MyBase.Columns("Designer")
            Me.columnDesigner2 = MyBase.Columns("Designer2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.columnDesigner = New Global.System.Data.DataColumn("Designer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner)
            Me.columnDesigner2 = New Global.System.Data.DataColumn("Designer2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table1Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable1 As Table1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable1 = CType(Me.Table,Table1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table1Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table2_1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnEquip1Name As Global.System.Data.DataColumn
        
        Private columnEquip1OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip1Mail As Global.System.Data.DataColumn
        
        Private columnEquip1Address1 As Global.System.Data.DataColumn
        
        Private columnEquip1Address2 As Global.System.Data.DataColumn
        
        Private columnEquip1Tel As Global.System.Data.DataColumn
        
        Private columnEquip1Num As Global.System.Data.DataColumn
        
        Private columnEquip1Books As Global.System.Data.DataColumn
        
        Private columnEquip2Name As Global.System.Data.DataColumn
        
        Private columnEquip2OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip2Mail As Global.System.Data.DataColumn
        
        Private columnEquip2Address1 As Global.System.Data.DataColumn
        
        Private columnEquip2Address2 As Global.System.Data.DataColumn
        
        Private columnEquip2Tel As Global.System.Data.DataColumn
        
        Private columnEquip2Num As Global.System.Data.DataColumn
        
        Private columnEquip2Books As Global.System.Data.DataColumn
        
        Private columnEquip3Name As Global.System.Data.DataColumn
        
        Private columnEquip3OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip3Mail As Global.System.Data.DataColumn
        
        Private columnEquip3Address1 As Global.System.Data.DataColumn
        
        Private columnEquip3Address2 As Global.System.Data.DataColumn
        
        Private columnEquip3Tel As Global.System.Data.DataColumn
        
        Private columnEquip3Num As Global.System.Data.DataColumn
        
        Private columnEquip3Books As Global.System.Data.DataColumn
        
        Private columnEquip4Name As Global.System.Data.DataColumn
        
        Private columnEquip4OfficeName As Global.System.Data.DataColumn
        
        Private columnEquip4Mail As Global.System.Data.DataColumn
        
        Private columnEquip4Address1 As Global.System.Data.DataColumn
        
        Private columnEquip4Address2 As Global.System.Data.DataColumn
        
        Private columnEquip4Tel As Global.System.Data.DataColumn
        
        Private columnEquip4Num As Global.System.Data.DataColumn
        
        Private columnEquip4Books As Global.System.Data.DataColumn
        
        Private columnSuper1Quolification As Global.System.Data.DataColumn
        
        Private columnSuper1Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper1Num1 As Global.System.Data.DataColumn
        
        Private columnSuper1Name As Global.System.Data.DataColumn
        
        Private columnSuper1Office As Global.System.Data.DataColumn
        
        Private columnSuper1Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper1Num2 As Global.System.Data.DataColumn
        
        Private columnSuper1OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper1Mail As Global.System.Data.DataColumn
        
        Private columnSuper1Address1 As Global.System.Data.DataColumn
        
        Private columnSuper1Address2 As Global.System.Data.DataColumn
        
        Private columnSuper1Tel As Global.System.Data.DataColumn
        
        Private columnSuper1Books As Global.System.Data.DataColumn
        
        Private columnSuper2Quolification As Global.System.Data.DataColumn
        
        Private columnSuper2Regist1 As Global.System.Data.DataColumn
        
        Private columnSuper2Num1 As Global.System.Data.DataColumn
        
        Private columnSuper2Name As Global.System.Data.DataColumn
        
        Private columnSuper2Office As Global.System.Data.DataColumn
        
        Private columnSuper2Regist2 As Global.System.Data.DataColumn
        
        Private columnSuper2Num2 As Global.System.Data.DataColumn
        
        Private columnSuper2OfficeName As Global.System.Data.DataColumn
        
        Private columnSuper2Mail As Global.System.Data.DataColumn
        
        Private columnSuper2Address1 As Global.System.Data.DataColumn
        
        Private columnSuper2Address2 As Global.System.Data.DataColumn
        
        Private columnSuper2Tel As Global.System.Data.DataColumn
        
        Private columnSuper2Books As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table2-1")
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
        
        Friend ReadOnly Property Equip1OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Equip1MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1Mail
            End Get
        End Property
        
        Friend ReadOnly Property Equip1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1Address1
            End Get
        End Property
        
        Friend ReadOnly Property Equip1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1Address2
            End Get
        End Property
        
        Friend ReadOnly Property Equip1TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1Tel
            End Get
        End Property
        
        Friend ReadOnly Property Equip1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1Num
            End Get
        End Property
        
        Friend ReadOnly Property Equip1BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip1Books
            End Get
        End Property
        
        Friend ReadOnly Property Equip2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Name
            End Get
        End Property
        
        Friend ReadOnly Property Equip2OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Equip2MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Mail
            End Get
        End Property
        
        Friend ReadOnly Property Equip2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Address1
            End Get
        End Property
        
        Friend ReadOnly Property Equip2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Address2
            End Get
        End Property
        
        Friend ReadOnly Property Equip2TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Tel
            End Get
        End Property
        
        Friend ReadOnly Property Equip2NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Num
            End Get
        End Property
        
        Friend ReadOnly Property Equip2BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip2Books
            End Get
        End Property
        
        Friend ReadOnly Property Equip3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Name
            End Get
        End Property
        
        Friend ReadOnly Property Equip3OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Equip3MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Mail
            End Get
        End Property
        
        Friend ReadOnly Property Equip3Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Address1
            End Get
        End Property
        
        Friend ReadOnly Property Equip3Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Address2
            End Get
        End Property
        
        Friend ReadOnly Property Equip3TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Tel
            End Get
        End Property
        
        Friend ReadOnly Property Equip3NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Num
            End Get
        End Property
        
        Friend ReadOnly Property Equip3BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip3Books
            End Get
        End Property
        
        Friend ReadOnly Property Equip4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Name
            End Get
        End Property
        
        Friend ReadOnly Property Equip4OfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4OfficeName
            End Get
        End Property
        
        Friend ReadOnly Property Equip4MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Mail
            End Get
        End Property
        
        Friend ReadOnly Property Equip4Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Address1
            End Get
        End Property
        
        Friend ReadOnly Property Equip4Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Address2
            End Get
        End Property
        
        Friend ReadOnly Property Equip4TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Tel
            End Get
        End Property
        
        Friend ReadOnly Property Equip4NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Num
            End Get
        End Property
        
        Friend ReadOnly Property Equip4BooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip4Books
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table2_1Row
            Get
                Return CType(Me.Rows(index),_Table2_1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnEquip1Name = MyBase.Columns("Equip1Name")
            Me.columnEquip1OfficeName = MyBase.Columns("Equip1OfficeName")
            Me.columnEquip1Mail = MyBase.Columns("Equip1Mail")
            Me.columnEquip1Address1 = MyBase.Columns("Equip1Address1")
            Me.columnEquip1Address2 = MyBase.Columns("Equip1Address2")
            Me.columnEquip1Tel = MyBase.Columns("Equip1Tel")
            Me.columnEquip1Num = MyBase.Columns("Equip1Num")
            Me.columnEquip1Books = MyBase.Columns("Equip1Books")
            Me.columnEquip2Name = MyBase.Columns("Equip2Name")
            Me.columnEquip2OfficeName = MyBase.Columns("Equip2OfficeName")
            Me.columnEquip2Mail = MyBase.Columns("Equip2Mail")
            Me.columnEquip2Address1 = MyBase.Columns("Equip2Address1")
            Me.columnEquip2Address2 = MyBase.Columns("Equip2Address2")
            Me.columnEquip2Tel = MyBase.Columns("Equip2Tel")
            Me.columnEquip2Num = MyBase.Columns("Equip2Num")
            Me.columnEquip2Books = MyBase.Columns("Equip2Books")
            Me.columnEquip3Name = MyBase.Columns("Equip3Name")
            Me.columnEquip3OfficeName = MyBase.Columns("Equip3OfficeName")
            Me.columnEquip3Mail = MyBase.Columns("Equip3Mail")
            Me.columnEquip3Address1 = MyBase.Columns("Equip3Address1")
            Me.columnEquip3Address2 = MyBase.Columns("Equip3Address2")
            Me.columnEquip3Tel = MyBase.Columns("Equip3Tel")
            Me.columnEquip3Num = MyBase.Columns("Equip3Num")
            Me.columnEquip3Books = MyBase.Columns("Equip3Books")
            Me.columnEquip4Name = MyBase.Columns("Equip4Name")
            Me.columnEquip4OfficeName = MyBase.Columns("Equip4OfficeName")
            Me.columnEquip4Mail = MyBase.Columns("Equip4Mail")
            Me.columnEquip4Address1 = MyBase.Columns("Equip4Address1")
            Me.columnEquip4Address2 = MyBase.Columns("Equip4Address2")
            Me.columnEquip4Tel = MyBase.Columns("Equip4Tel")
            Me.columnEquip4Num = MyBase.Columns("Equip4Num")
            Me.columnEquip4Books = MyBase.Columns("Equip4Books")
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
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnEquip1Name = New Global.System.Data.DataColumn("Equip1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Name)
            Me.columnEquip1OfficeName = New Global.System.Data.DataColumn("Equip1OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1OfficeName)
            Me.columnEquip1Mail = New Global.System.Data.DataColumn("Equip1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Mail)
            Me.columnEquip1Address1 = New Global.System.Data.DataColumn("Equip1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address1)
            Me.columnEquip1Address2 = New Global.System.Data.DataColumn("Equip1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Address2)
            Me.columnEquip1Tel = New Global.System.Data.DataColumn("Equip1Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Tel)
            Me.columnEquip1Num = New Global.System.Data.DataColumn("Equip1Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Num)
            Me.columnEquip1Books = New Global.System.Data.DataColumn("Equip1Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip1Books)
            Me.columnEquip2Name = New Global.System.Data.DataColumn("Equip2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Name)
            Me.columnEquip2OfficeName = New Global.System.Data.DataColumn("Equip2OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2OfficeName)
            Me.columnEquip2Mail = New Global.System.Data.DataColumn("Equip2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Mail)
            Me.columnEquip2Address1 = New Global.System.Data.DataColumn("Equip2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address1)
            Me.columnEquip2Address2 = New Global.System.Data.DataColumn("Equip2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Address2)
            Me.columnEquip2Tel = New Global.System.Data.DataColumn("Equip2Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Tel)
            Me.columnEquip2Num = New Global.System.Data.DataColumn("Equip2Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Num)
            Me.columnEquip2Books = New Global.System.Data.DataColumn("Equip2Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip2Books)
            Me.columnEquip3Name = New Global.System.Data.DataColumn("Equip3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Name)
            Me.columnEquip3OfficeName = New Global.System.Data.DataColumn("Equip3OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3OfficeName)
            Me.columnEquip3Mail = New Global.System.Data.DataColumn("Equip3Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Mail)
            Me.columnEquip3Address1 = New Global.System.Data.DataColumn("Equip3Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address1)
            Me.columnEquip3Address2 = New Global.System.Data.DataColumn("Equip3Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Address2)
            Me.columnEquip3Tel = New Global.System.Data.DataColumn("Equip3Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Tel)
            Me.columnEquip3Num = New Global.System.Data.DataColumn("Equip3Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Num)
            Me.columnEquip3Books = New Global.System.Data.DataColumn("Equip3Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip3Books)
            Me.columnEquip4Name = New Global.System.Data.DataColumn("Equip4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Name)
            Me.columnEquip4OfficeName = New Global.System.Data.DataColumn("Equip4OfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4OfficeName)
            Me.columnEquip4Mail = New Global.System.Data.DataColumn("Equip4Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Mail)
            Me.columnEquip4Address1 = New Global.System.Data.DataColumn("Equip4Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address1)
            Me.columnEquip4Address2 = New Global.System.Data.DataColumn("Equip4Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Address2)
            Me.columnEquip4Tel = New Global.System.Data.DataColumn("Equip4Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Tel)
            Me.columnEquip4Num = New Global.System.Data.DataColumn("Equip4Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Num)
            Me.columnEquip4Books = New Global.System.Data.DataColumn("Equip4Books", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip4Books)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table2_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table2_1Row)
        End Function
    End Class
    
    Partial Public Class _Table2_1Row
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table2_1 = CType(Me.Table,_Table2_1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table2_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table2_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table2_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table2_1Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table16DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnDesigner As Global.System.Data.DataColumn
        
        Private columnDesigner2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnBondNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table16")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table16Row
            Get
                Return CType(Me.Rows(index),Table16Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnDesigner = MyBase.Columns("Designer")
            Me.columnDesigner2 = MyBase.Columns("Designer2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnBondNote = MyBase.Columns("BondNote")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.columnDesigner = New Global.System.Data.DataColumn("Designer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner)
            Me.columnDesigner2 = New Global.System.Data.DataColumn("Designer2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesigner2)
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
            Me.columnBondNote = New Global.System.Data.DataColumn("BondNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table16Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table16Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table16Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable16 As Table16DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable16 = CType(Me.Table,Table16DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table16RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table16Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table16Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table16Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table17DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnBondNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table17")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table17Row
            Get
                Return CType(Me.Rows(index),Table17Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnBondNote = MyBase.Columns("BondNote")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.columnBondNote = New Global.System.Data.DataColumn("BondNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table17Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table17Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table17Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable17 As Table17DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable17 = CType(Me.Table,Table17DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table17RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table17Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table17Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table17Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table18DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnBondNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table18")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table18Row
            Get
                Return CType(Me.Rows(index),Table18Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnBondNote = MyBase.Columns("BondNote")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.columnBondNote = New Global.System.Data.DataColumn("BondNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table18Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table18Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table18Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable18 As Table18DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable18 = CType(Me.Table,Table18DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table18RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table18Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table18Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table18Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table19DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnNumb As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnBondNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table19")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table19Row
            Get
                Return CType(Me.Rows(index),Table19Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnNumb = MyBase.Columns("Numb")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnBondNote = MyBase.Columns("BondNote")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnNumb = New Global.System.Data.DataColumn("Numb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumb)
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
            Me.columnBondNote = New Global.System.Data.DataColumn("BondNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table19Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table19Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table19Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable19 As Table19DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable19 = CType(Me.Table,Table19DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table19RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table19Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table19Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table19Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table20DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnNumb As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnBondNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table20")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table20Row
            Get
                Return CType(Me.Rows(index),Table20Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnNumb = MyBase.Columns("Numb")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnBondNote = MyBase.Columns("BondNote")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnNumb = New Global.System.Data.DataColumn("Numb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumb)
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
            Me.columnBondNote = New Global.System.Data.DataColumn("BondNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table20Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table20Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table20Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable20 As Table20DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable20 = CType(Me.Table,Table20DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table20RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table20Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table20Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table20Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table23DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnPicture1 As Global.System.Data.DataColumn
        
        Private columnPicture2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table23")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table23Row
            Get
                Return CType(Me.Rows(index),Table23Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnPicture1 = MyBase.Columns("Picture1")
            Me.columnPicture2 = MyBase.Columns("Picture2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnPicture1 = New Global.System.Data.DataColumn("Picture1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture1)
            Me.columnPicture2 = New Global.System.Data.DataColumn("Picture2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table23Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table23Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table23Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable23 As Table23DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable23 = CType(Me.Table,Table23DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table23RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table23Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table23Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table23Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table26DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerMail As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstOfficeName As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
        Private columnSuperName As Global.System.Data.DataColumn
        
        Private columnSuperOfficeName As Global.System.Data.DataColumn
        
        Private columnSuperMail As Global.System.Data.DataColumn
        
        Private columnSuperAddress1 As Global.System.Data.DataColumn
        
        Private columnSuperAddress2 As Global.System.Data.DataColumn
        
        Private columnSuperTel As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnRemovalName As Global.System.Data.DataColumn
        
        Private columnRemovalOfficeName As Global.System.Data.DataColumn
        
        Private columnRemovalMail As Global.System.Data.DataColumn
        
        Private columnRemovalAddress1 As Global.System.Data.DataColumn
        
        Private columnRemovalAddress2 As Global.System.Data.DataColumn
        
        Private columnRemovalTel As Global.System.Data.DataColumn
        
        Private columnRemovelApplication As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table26")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table26Row
            Get
                Return CType(Me.Rows(index),Table26Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerMail = MyBase.Columns("OwnerMail")
            Me.columnOwnerAddress1 = MyBase.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = MyBase.Columns("OwnerAddress2")
            Me.columnOwnerTel = MyBase.Columns("OwnerTel")
            Me.columnConstName = MyBase.Columns("ConstName")
            Me.columnConstOfficeName = MyBase.Columns("ConstOfficeName")
            Me.columnConstMail = MyBase.Columns("ConstMail")
            Me.columnConstAddress1 = MyBase.Columns("ConstAddress1")
            Me.columnConstAddress2 = MyBase.Columns("ConstAddress2")
            Me.columnConstTel = MyBase.Columns("ConstTel")
            Me.columnSuperName = MyBase.Columns("SuperName")
            Me.columnSuperOfficeName = MyBase.Columns("SuperOfficeName")
            Me.columnSuperMail = MyBase.Columns("SuperMail")
            Me.columnSuperAddress1 = MyBase.Columns("SuperAddress1")
            Me.columnSuperAddress2 = MyBase.Columns("SuperAddress2")
            Me.columnSuperTel = MyBase.Columns("SuperTel")
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnRemovalName = MyBase.Columns("RemovalName")
            Me.columnRemovalOfficeName = MyBase.Columns("RemovalOfficeName")
            Me.columnRemovalMail = MyBase.Columns("RemovalMail")
            Me.columnRemovalAddress1 = MyBase.Columns("RemovalAddress1")
            Me.columnRemovalAddress2 = MyBase.Columns("RemovalAddress2")
            Me.columnRemovalTel = MyBase.Columns("RemovalTel")
            Me.columnRemovelApplication = MyBase.Columns("RemovelApplication")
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
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerMail = New Global.System.Data.DataColumn("OwnerMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerMail)
            Me.columnOwnerAddress1 = New Global.System.Data.DataColumn("OwnerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New Global.System.Data.DataColumn("OwnerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerTel = New Global.System.Data.DataColumn("OwnerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerTel)
            Me.columnConstName = New Global.System.Data.DataColumn("ConstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstName)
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
            Me.columnSuperName = New Global.System.Data.DataColumn("SuperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperName)
            Me.columnSuperOfficeName = New Global.System.Data.DataColumn("SuperOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperOfficeName)
            Me.columnSuperMail = New Global.System.Data.DataColumn("SuperMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperMail)
            Me.columnSuperAddress1 = New Global.System.Data.DataColumn("SuperAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperAddress1)
            Me.columnSuperAddress2 = New Global.System.Data.DataColumn("SuperAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperAddress2)
            Me.columnSuperTel = New Global.System.Data.DataColumn("SuperTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperTel)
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
            Me.columnRemovalName = New Global.System.Data.DataColumn("RemovalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalName)
            Me.columnRemovalOfficeName = New Global.System.Data.DataColumn("RemovalOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalOfficeName)
            Me.columnRemovalMail = New Global.System.Data.DataColumn("RemovalMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalMail)
            Me.columnRemovalAddress1 = New Global.System.Data.DataColumn("RemovalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalAddress1)
            Me.columnRemovalAddress2 = New Global.System.Data.DataColumn("RemovalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalAddress2)
            Me.columnRemovalTel = New Global.System.Data.DataColumn("RemovalTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalTel)
            Me.columnRemovelApplication = New Global.System.Data.DataColumn("RemovelApplication", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovelApplication)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table26Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table26Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table26Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable26 As Table26DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable26 = CType(Me.Table,Table26DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table26RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table26Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table26Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table26Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table28DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnEstablishClass As Global.System.Data.DataColumn
        
        Private columnFundKind As Global.System.Data.DataColumn
        
        Private columnConstMethod As Global.System.Data.DataColumn
        
        Private columnResidenceKind As Global.System.Data.DataColumn
        
        Private columnUseKind As Global.System.Data.DataColumn
        
        Private columnHouseNum1 As Global.System.Data.DataColumn
        
        Private columnHouseNum2 As Global.System.Data.DataColumn
        
        Private columnHouseNum3 As Global.System.Data.DataColumn
        
        Private columnHouseNum4 As Global.System.Data.DataColumn
        
        Private columnFloorArea1 As Global.System.Data.DataColumn
        
        Private columnFloorArea2 As Global.System.Data.DataColumn
        
        Private columnFloorArea3 As Global.System.Data.DataColumn
        
        Private columnFloorArea4 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table28")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table28Row
            Get
                Return CType(Me.Rows(index),Table28Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnEstablishClass = MyBase.Columns("EstablishClass")
            Me.columnFundKind = MyBase.Columns("FundKind")
            Me.columnConstMethod = MyBase.Columns("ConstMethod")
            Me.columnResidenceKind = MyBase.Columns("ResidenceKind")
            Me.columnUseKind = MyBase.Columns("UseKind")
            Me.columnHouseNum1 = MyBase.Columns("HouseNum1")
            Me.columnHouseNum2 = MyBase.Columns("HouseNum2")
            Me.columnHouseNum3 = MyBase.Columns("HouseNum3")
            Me.columnHouseNum4 = MyBase.Columns("HouseNum4")
            Me.columnFloorArea1 = MyBase.Columns("FloorArea1")
            Me.columnFloorArea2 = MyBase.Columns("FloorArea2")
            Me.columnFloorArea3 = MyBase.Columns("FloorArea3")
            Me.columnFloorArea4 = MyBase.Columns("FloorArea4")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnEstablishClass = New Global.System.Data.DataColumn("EstablishClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstablishClass)
            Me.columnFundKind = New Global.System.Data.DataColumn("FundKind", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundKind)
            Me.columnConstMethod = New Global.System.Data.DataColumn("ConstMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstMethod)
            Me.columnResidenceKind = New Global.System.Data.DataColumn("ResidenceKind", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidenceKind)
            Me.columnUseKind = New Global.System.Data.DataColumn("UseKind", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseKind)
            Me.columnHouseNum1 = New Global.System.Data.DataColumn("HouseNum1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNum1)
            Me.columnHouseNum2 = New Global.System.Data.DataColumn("HouseNum2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNum2)
            Me.columnHouseNum3 = New Global.System.Data.DataColumn("HouseNum3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNum3)
            Me.columnHouseNum4 = New Global.System.Data.DataColumn("HouseNum4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNum4)
            Me.columnFloorArea1 = New Global.System.Data.DataColumn("FloorArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1)
            Me.columnFloorArea2 = New Global.System.Data.DataColumn("FloorArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2)
            Me.columnFloorArea3 = New Global.System.Data.DataColumn("FloorArea3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3)
            Me.columnFloorArea4 = New Global.System.Data.DataColumn("FloorArea4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table28Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table28Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table28Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable28 As Table28DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable28 = CType(Me.Table,Table28DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table28RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table28Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table28Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table28Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table29DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnMainUseNum As Global.System.Data.DataColumn
        
        Private columnMainUseClass1 As Global.System.Data.DataColumn
        
        Private columnMainUseClass2 As Global.System.Data.DataColumn
        
        Private columnMainUseClass3 As Global.System.Data.DataColumn
        
        Private columnRemovalCause As Global.System.Data.DataColumn
        
        Private columnStructureClass As Global.System.Data.DataColumn
        
        Private columnBuildingNumber As Global.System.Data.DataColumn
        
        Private columnResidenceNumber As Global.System.Data.DataColumn
        
        Private columnUseKind As Global.System.Data.DataColumn
        
        Private columnUseArea As Global.System.Data.DataColumn
        
        Private columnBuildingPrise As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table29")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table29Row
            Get
                Return CType(Me.Rows(index),Table29Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnMainUseNum = MyBase.Columns("MainUseNum")
            Me.columnMainUseClass1 = MyBase.Columns("MainUseClass1")
            Me.columnMainUseClass2 = MyBase.Columns("MainUseClass2")
            Me.columnMainUseClass3 = MyBase.Columns("MainUseClass3")
            Me.columnRemovalCause = MyBase.Columns("RemovalCause")
            Me.columnStructureClass = MyBase.Columns("StructureClass")
            Me.columnBuildingNumber = MyBase.Columns("BuildingNumber")
            Me.columnResidenceNumber = MyBase.Columns("ResidenceNumber")
            Me.columnUseKind = MyBase.Columns("UseKind")
            Me.columnUseArea = MyBase.Columns("UseArea")
            Me.columnBuildingPrise = MyBase.Columns("BuildingPrise")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnMainUseNum = New Global.System.Data.DataColumn("MainUseNum", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseNum)
            Me.columnMainUseClass1 = New Global.System.Data.DataColumn("MainUseClass1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass1)
            Me.columnMainUseClass2 = New Global.System.Data.DataColumn("MainUseClass2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass2)
            Me.columnMainUseClass3 = New Global.System.Data.DataColumn("MainUseClass3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass3)
            Me.columnRemovalCause = New Global.System.Data.DataColumn("RemovalCause", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalCause)
            Me.columnStructureClass = New Global.System.Data.DataColumn("StructureClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureClass)
            Me.columnBuildingNumber = New Global.System.Data.DataColumn("BuildingNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNumber)
            Me.columnResidenceNumber = New Global.System.Data.DataColumn("ResidenceNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidenceNumber)
            Me.columnUseKind = New Global.System.Data.DataColumn("UseKind", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseKind)
            Me.columnUseArea = New Global.System.Data.DataColumn("UseArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea)
            Me.columnBuildingPrise = New Global.System.Data.DataColumn("BuildingPrise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingPrise)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table29Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table29Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table29Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable29 As Table29DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable29 = CType(Me.Table,Table29DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table29RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table29Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table29Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table29Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table52DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnRemovalAddress1 As Global.System.Data.DataColumn
        
        Private columnRemovalAddress2 As Global.System.Data.DataColumn
        
        Private columnRemovalDateYear As Global.System.Data.DataColumn
        
        Private columnRemovalDateMonth As Global.System.Data.DataColumn
        
        Private columnRemovalDateDay As Global.System.Data.DataColumn
        
        Private columnMainUseNum As Global.System.Data.DataColumn
        
        Private columnMainUseClass1 As Global.System.Data.DataColumn
        
        Private columnMainUseClass2 As Global.System.Data.DataColumn
        
        Private columnMainUseClass3 As Global.System.Data.DataColumn
        
        Private columnRemovalCause As Global.System.Data.DataColumn
        
        Private columnStructureClass As Global.System.Data.DataColumn
        
        Private columnBuildingNumb As Global.System.Data.DataColumn
        
        Private columnHouseNumb As Global.System.Data.DataColumn
        
        Private columnHouseUse As Global.System.Data.DataColumn
        
        Private columnFloorArea As Global.System.Data.DataColumn
        
        Private columnBuildingPrise As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table52")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table52Row
            Get
                Return CType(Me.Rows(index),Table52Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnRemovalAddress1 = MyBase.Columns("RemovalAddress1")
            Me.columnRemovalAddress2 = MyBase.Columns("RemovalAddress2")
            Me.columnRemovalDateYear = MyBase.Columns("RemovalDateYear")
            Me.columnRemovalDateMonth = MyBase.Columns("RemovalDateMonth")
            Me.columnRemovalDateDay = MyBase.Columns("RemovalDateDay")
            Me.columnMainUseNum = MyBase.Columns("MainUseNum")
            Me.columnMainUseClass1 = MyBase.Columns("MainUseClass1")
            Me.columnMainUseClass2 = MyBase.Columns("MainUseClass2")
            Me.columnMainUseClass3 = MyBase.Columns("MainUseClass3")
            Me.columnRemovalCause = MyBase.Columns("RemovalCause")
            Me.columnStructureClass = MyBase.Columns("StructureClass")
            Me.columnBuildingNumb = MyBase.Columns("BuildingNumb")
            Me.columnHouseNumb = MyBase.Columns("HouseNumb")
            Me.columnHouseUse = MyBase.Columns("HouseUse")
            Me.columnFloorArea = MyBase.Columns("FloorArea")
            Me.columnBuildingPrise = MyBase.Columns("BuildingPrise")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnRemovalAddress1 = New Global.System.Data.DataColumn("RemovalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalAddress1)
            Me.columnRemovalAddress2 = New Global.System.Data.DataColumn("RemovalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalAddress2)
            Me.columnRemovalDateYear = New Global.System.Data.DataColumn("RemovalDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalDateYear)
            Me.columnRemovalDateMonth = New Global.System.Data.DataColumn("RemovalDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalDateMonth)
            Me.columnRemovalDateDay = New Global.System.Data.DataColumn("RemovalDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalDateDay)
            Me.columnMainUseNum = New Global.System.Data.DataColumn("MainUseNum", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseNum)
            Me.columnMainUseClass1 = New Global.System.Data.DataColumn("MainUseClass1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass1)
            Me.columnMainUseClass2 = New Global.System.Data.DataColumn("MainUseClass2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass2)
            Me.columnMainUseClass3 = New Global.System.Data.DataColumn("MainUseClass3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass3)
            Me.columnRemovalCause = New Global.System.Data.DataColumn("RemovalCause", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemovalCause)
            Me.columnStructureClass = New Global.System.Data.DataColumn("StructureClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureClass)
            Me.columnBuildingNumb = New Global.System.Data.DataColumn("BuildingNumb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNumb)
            Me.columnHouseNumb = New Global.System.Data.DataColumn("HouseNumb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNumb)
            Me.columnHouseUse = New Global.System.Data.DataColumn("HouseUse", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseUse)
            Me.columnFloorArea = New Global.System.Data.DataColumn("FloorArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea)
            Me.columnBuildingPrise = New Global.System.Data.DataColumn("BuildingPrise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingPrise)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table52Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table52Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table52Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable52 As Table52DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable52 = CType(Me.Table,Table52DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table52RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table52Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table52Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table52Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table53DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table53")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table53Row
            Get
                Return CType(Me.Rows(index),Table53Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
            Me.column_Item = MyBase.Columns("Item")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table53Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table53Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table53Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable53 As Table53DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable53 = CType(Me.Table,Table53DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table53RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table53Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table53Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table53Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table54DataTable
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
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table54")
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
        
        Friend ReadOnly Property InstallationAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationAddress1
            End Get
        End Property
        
        Friend ReadOnly Property InstallationAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationAddress2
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
        
        Friend ReadOnly Property UseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUse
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table54Row
            Get
                Return CType(Me.Rows(index),Table54Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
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
            Me.columnBondNumber = MyBase.Columns("BondNumber")
            Me.columnBondDateYear = MyBase.Columns("BondDateYear")
            Me.columnBondDateMonth = MyBase.Columns("BondDateMonth")
            Me.columnBondDateDay = MyBase.Columns("BondDateDay")
            Me.columnBonderName = MyBase.Columns("BonderName")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnInstallationAddress1 = MyBase.Columns("InstallationAddress1")
            Me.columnInstallationAddress2 = MyBase.Columns("InstallationAddress2")
            Me.columnInstallationKana = MyBase.Columns("InstallationKana")
            Me.columnInstallationName = MyBase.Columns("InstallationName")
            Me.columnUse = MyBase.Columns("Use")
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
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
            Me.columnOwnerKana = New Global.System.Data.DataColumn("OwnerKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerKana)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerMail = New Global.System.Data.DataColumn("OwnerMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerMail)
            Me.columnOwnerAddress1 = New Global.System.Data.DataColumn("OwnerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New Global.System.Data.DataColumn("OwnerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerTel = New Global.System.Data.DataColumn("OwnerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerTel)
            Me.columnRepreQuolification = New Global.System.Data.DataColumn("RepreQuolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreQuolification)
            Me.columnRepreRegist1 = New Global.System.Data.DataColumn("RepreRegist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist1)
            Me.columnRepreNum1 = New Global.System.Data.DataColumn("RepreNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum1)
            Me.columnRepreName = New Global.System.Data.DataColumn("RepreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreName)
            Me.columnRepreOffice = New Global.System.Data.DataColumn("RepreOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreOffice)
            Me.columnRepreRegist2 = New Global.System.Data.DataColumn("RepreRegist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreRegist2)
            Me.columnRepreNum2 = New Global.System.Data.DataColumn("RepreNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreNum2)
            Me.columnRepreOfficeName = New Global.System.Data.DataColumn("RepreOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreOfficeName)
            Me.columnRepreMail = New Global.System.Data.DataColumn("RepreMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreMail)
            Me.columnRepreAddress1 = New Global.System.Data.DataColumn("RepreAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreAddress1)
            Me.columnRepreAddress2 = New Global.System.Data.DataColumn("RepreAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreAddress2)
            Me.columnRepreTel = New Global.System.Data.DataColumn("RepreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreTel)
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
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            Me.columnInstallationAddress1 = New Global.System.Data.DataColumn("InstallationAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationAddress1)
            Me.columnInstallationAddress2 = New Global.System.Data.DataColumn("InstallationAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationAddress2)
            Me.columnInstallationKana = New Global.System.Data.DataColumn("InstallationKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationKana)
            Me.columnInstallationName = New Global.System.Data.DataColumn("InstallationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationName)
            Me.columnUse = New Global.System.Data.DataColumn("Use", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUse)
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
            Me.columnUsePeriodYear1 = New Global.System.Data.DataColumn("UsePeriodYear1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePeriodYear1)
            Me.columnUsePeriodmonth1 = New Global.System.Data.DataColumn("UsePeriodmonth1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePeriodmonth1)
            Me.columnUsePeriodDay1 = New Global.System.Data.DataColumn("UsePeriodDay1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePeriodDay1)
            Me.columnUsePeriodYear2 = New Global.System.Data.DataColumn("UsePeriodYear2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePeriodYear2)
            Me.columnUsePeriodmonth2 = New Global.System.Data.DataColumn("UsePeriodmonth2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePeriodmonth2)
            Me.columnUsePeriodDay2 = New Global.System.Data.DataColumn("UsePeriodDay2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePeriodDay2)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table54Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table54Row)
        End Function
    End Class
    
    Partial Public Class Table54Row
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable54 = CType(Me.Table,Table54DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table54RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table54Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table54Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table54Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table55DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private column_Item As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnApplicant As Global.System.Data.DataColumn
        
        Private columnApplicant2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table55")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table55Row
            Get
                Return CType(Me.Rows(index),Table55Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.column_Item = MyBase.Columns("Item")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Item)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table55Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table55Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table55Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable55 As Table55DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable55 = CType(Me.Table,Table55DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table55RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table55Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table55Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table55Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table61DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnNotificationName As Global.System.Data.DataColumn
        
        Private columnNotificationName2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table61")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table61Row
            Get
                Return CType(Me.Rows(index),Table61Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnNotificationName = MyBase.Columns("NotificationName")
            Me.columnNotificationName2 = MyBase.Columns("NotificationName2")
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
            Me.columnNotificationName = New Global.System.Data.DataColumn("NotificationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationName)
            Me.columnNotificationName2 = New Global.System.Data.DataColumn("NotificationName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationName2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table61Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table61Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table61Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable61 As Table61DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable61 = CType(Me.Table,Table61DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table61RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table61Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table61Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table61Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table65_1DataTable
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
        
        Private columnElevatorNumber As Global.System.Data.DataColumn
        
        Private columnElevatorKind As Global.System.Data.DataColumn
        
        Private columnElevatorUse As Global.System.Data.DataColumn
        
        Private columnElevatorLoad As Global.System.Data.DataColumn
        
        Private columnElevatorCapacity As Global.System.Data.DataColumn
        
        Private columnElevatorSpeed As Global.System.Data.DataColumn
        
        Private columnElevatorOther As Global.System.Data.DataColumn
        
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
            MyBase.New("Table65-1")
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
        
        Friend ReadOnly Property InstallationAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationAddress2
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
        
        Friend ReadOnly Property InstallationUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationUse
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorNumber
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorKind
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorUse
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorLoadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorLoad
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorCapacity
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorSpeed
            End Get
        End Property
        
        Friend ReadOnly Property ElevatorOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevatorOther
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Table65_1Row
            Get
                Return CType(Me.Rows(index),_Table65_1Row)
            End Get
        End Property
        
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
            Me.columnInstallationAddress1 = MyBase.Columns("InstallationAddress1")
            Me.columnInstallationAddress2 = MyBase.Columns("InstallationAddress2")
            Me.columnInstallationKana = MyBase.Columns("InstallationKana")
            Me.columnInstallationName = MyBase.Columns("InstallationName")
            Me.columnInstallationUse = MyBase.Columns("InstallationUse")
            Me.columnElevatorNumber = MyBase.Columns("ElevatorNumber")
            Me.columnElevatorKind = MyBase.Columns("ElevatorKind")
            Me.columnElevatorUse = MyBase.Columns("ElevatorUse")
            Me.columnElevatorLoad = MyBase.Columns("ElevatorLoad")
            Me.columnElevatorCapacity = MyBase.Columns("ElevatorCapacity")
            Me.columnElevatorSpeed = MyBase.Columns("ElevatorSpeed")
            Me.columnElevatorOther = MyBase.Columns("ElevatorOther")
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
            Me.columnInstallationAddress1 = New Global.System.Data.DataColumn("InstallationAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationAddress1)
            Me.columnInstallationAddress2 = New Global.System.Data.DataColumn("InstallationAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationAddress2)
            Me.columnInstallationKana = New Global.System.Data.DataColumn("InstallationKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationKana)
            Me.columnInstallationName = New Global.System.Data.DataColumn("InstallationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationName)
            Me.columnInstallationUse = New Global.System.Data.DataColumn("InstallationUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationUse)
            Me.columnElevatorNumber = New Global.System.Data.DataColumn("ElevatorNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorNumber)
            Me.columnElevatorKind = New Global.System.Data.DataColumn("ElevatorKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorKind)
            Me.columnElevatorUse = New Global.System.Data.DataColumn("ElevatorUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorUse)
            Me.columnElevatorLoad = New Global.System.Data.DataColumn("ElevatorLoad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorLoad)
            Me.columnElevatorCapacity = New Global.System.Data.DataColumn("ElevatorCapacity", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorCapacity)
            Me.columnElevatorSpeed = New Global.System.Data.DataColumn("ElevatorSpeed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorSpeed)
            Me.columnElevatorOther = New Global.System.Data.DataColumn("ElevatorOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevatorOther)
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
            Return New _Table65_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table65_1Row)
        End Function
    End Class
    
    Partial Public Class _Table65_1Row
        Inherits Global.System.Data.DataRow
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table65_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table65_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table65_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table65_1Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table74DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnLaw20 As Global.System.Data.DataColumn
        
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
        
        Friend Sub New()
            MyBase.New("Table74")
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table74Row
            Get
                Return CType(Me.Rows(index),Table74Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnLaw20 = MyBase.Columns("Law20")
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
            Me.columnLaw20 = New Global.System.Data.DataColumn("Law20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw20)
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
            Return New Table74Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table74Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table74Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable74 As Table74DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable74 = CType(Me.Table,Table74DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table74RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table74Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table74Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table74Row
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
