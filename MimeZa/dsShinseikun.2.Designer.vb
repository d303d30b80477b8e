Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table0DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Table0RowChanging As Table0RowChangeEventHandler
        
        Public Event Table0RowDeleting As Table0RowChangeEventHandler
        
        Public Event Table0RowChanged As Table0RowChangeEventHandler
        
        Public Event Table0RowDeleted As Table0RowChangeEventHandler
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingName As Global.System.Data.DataColumn
        
        Private columnMaxRidgeNum As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0101 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0102 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0201 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0202 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0301 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0302 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0401 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0402 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0501 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0502 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0601 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0602 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0701 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0702 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0801 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0802 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0901 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum0902 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum1001 As Global.System.Data.DataColumn
        
        Private columnMaxFloorNum1002 As Global.System.Data.DataColumn
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingName
            End Get
        End Property
        
        Friend ReadOnly Property MaxRidgeNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxRidgeNum
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0101
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0102Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0102
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0201
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0202
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0301Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0301
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0302Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0302
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0401Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0401
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0402Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0402
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0501Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0501
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0502Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0502
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0601Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0601
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0602Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0602
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0701Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0701
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0702Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0702
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0801Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0801
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0802
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0901Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0901
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum0902Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum0902
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum1001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum1001
            End Get
        End Property
        
        Friend ReadOnly Property MaxFloorNum1002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFloorNum1002
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As Table0Row
            Get
                Return CType(Me.Rows(index),Table0Row)
            End Get
        End Property
        
        Public Overloads Sub AddTable0Row(ByVal row As Table0Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddTable0Row(ByVal HousingName As String, ByVal MaxRidgeNum As Short, ByVal MaxFloorNum0101 As Short, ByVal MaxFloorNum0102 As Short, ByVal MaxFloorNum0201 As Short, ByVal MaxFloorNum0202 As Short, ByVal MaxFloorNum0301 As Short, ByVal MaxFloorNum0302 As Short, ByVal MaxFloorNum0401 As Short, ByVal MaxFloorNum0402 As Short, ByVal MaxFloorNum0501 As Short, ByVal MaxFloorNum0502 As Short, ByVal MaxFloorNum0601 As Short, ByVal MaxFloorNum0602 As Short, ByVal MaxFloorNum0701 As Short, ByVal MaxFloorNum0702 As Short, ByVal MaxFloorNum0801 As Short, ByVal MaxFloorNum0802 As Short, ByVal MaxFloorNum0901 As Short, ByVal MaxFloorNum0902 As Short, ByVal MaxFloorNum1001 As Short, ByVal MaxFloorNum1002 As Short) As Table0Row
            Dim rowTable0Row As Table0Row = CType(Me.NewRow,Table0Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingName, MaxRidgeNum, MaxFloorNum0101, MaxFloorNum0102, MaxFloorNum0201, MaxFloorNum0202, MaxFloorNum0301, MaxFloorNum0302, MaxFloorNum0401, MaxFloorNum0402, MaxFloorNum0501, MaxFloorNum0502, MaxFloorNum0601, MaxFloorNum0602, MaxFloorNum0701, MaxFloorNum0702, MaxFloorNum0801, MaxFloorNum0802, MaxFloorNum0901, MaxFloorNum0902, MaxFloorNum1001, MaxFloorNum1002}
            rowTable0Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable0Row)
            Return rowTable0Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As Table0Row
            Return CType(Me.Rows.Find(New Object() {ID}),Table0Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table0DataTable = CType(MyBase.Clone,Table0DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table0DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingName = MyBase.Columns("HousingName")
            Me.columnMaxRidgeNum = MyBase.Columns("MaxRidgeNum")
            Me.columnMaxFloorNum0101 = MyBase.Columns("MaxFloorNum0101")
            Me.columnMaxFloorNum0102 = MyBase.Columns("MaxFloorNum0102")
            Me.columnMaxFloorNum0201 = MyBase.Columns("MaxFloorNum0201")
            Me.columnMaxFloorNum0202 = MyBase.Columns("MaxFloorNum0202")
            Me.columnMaxFloorNum0301 = MyBase.Columns("MaxFloorNum0301")
            Me.columnMaxFloorNum0302 = MyBase.Columns("MaxFloorNum0302")
            Me.columnMaxFloorNum0401 = MyBase.Columns("MaxFloorNum0401")
            Me.columnMaxFloorNum0402 = MyBase.Columns("MaxFloorNum0402")
            Me.columnMaxFloorNum0501 = MyBase.Columns("MaxFloorNum0501")
            Me.columnMaxFloorNum0502 = MyBase.Columns("MaxFloorNum0502")
            Me.columnMaxFloorNum0601 = MyBase.Columns("MaxFloorNum0601")
            Me.columnMaxFloorNum0602 = MyBase.Columns("MaxFloorNum0602")
            Me.columnMaxFloorNum0701 = MyBase.Columns("MaxFloorNum0701")
            Me.columnMaxFloorNum0702 = MyBase.Columns("MaxFloorNum0702")
            Me.columnMaxFloorNum0801 = MyBase.Columns("MaxFloorNum0801")
            Me.columnMaxFloorNum0802 = MyBase.Columns("MaxFloorNum0802")
            Me.columnMaxFloorNum0901 = MyBase.Columns("MaxFloorNum0901")
            Me.columnMaxFloorNum0902 = MyBase.Columns("MaxFloorNum0902")
            Me.columnMaxFloorNum1001 = MyBase.Columns("MaxFloorNum1001")
            Me.columnMaxFloorNum1002 = MyBase.Columns("MaxFloorNum1002")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingName = New Global.System.Data.DataColumn("HousingName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingName)
            Me.columnMaxRidgeNum = New Global.System.Data.DataColumn("MaxRidgeNum", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxRidgeNum)
            Me.columnMaxFloorNum0101 = New Global.System.Data.DataColumn("MaxFloorNum0101", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0101)
            Me.columnMaxFloorNum0102 = New Global.System.Data.DataColumn("MaxFloorNum0102", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0102)
            Me.columnMaxFloorNum0201 = New Global.System.Data.DataColumn("MaxFloorNum0201", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0201)
            Me.columnMaxFloorNum0202 = New Global.System.Data.DataColumn("MaxFloorNum0202", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0202)
            Me.columnMaxFloorNum0301 = New Global.System.Data.DataColumn("MaxFloorNum0301", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0301)
            Me.columnMaxFloorNum0302 = New Global.System.Data.DataColumn("MaxFloorNum0302", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0302)
            Me.columnMaxFloorNum0401 = New Global.System.Data.DataColumn("MaxFloorNum0401", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0401)
            Me.columnMaxFloorNum0402 = New Global.System.Data.DataColumn("MaxFloorNum0402", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0402)
            Me.columnMaxFloorNum0501 = New Global.System.Data.DataColumn("MaxFloorNum0501", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0501)
            Me.columnMaxFloorNum0502 = New Global.System.Data.DataColumn("MaxFloorNum0502", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0502)
            Me.columnMaxFloorNum0601 = New Global.System.Data.DataColumn("MaxFloorNum0601", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0601)
            Me.columnMaxFloorNum0602 = New Global.System.Data.DataColumn("MaxFloorNum0602", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0602)
            Me.columnMaxFloorNum0701 = New Global.System.Data.DataColumn("MaxFloorNum0701", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0701)
            Me.columnMaxFloorNum0702 = New Global.System.Data.DataColumn("MaxFloorNum0702", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0702)
            Me.columnMaxFloorNum0801 = New Global.System.Data.DataColumn("MaxFloorNum0801", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0801)
            Me.columnMaxFloorNum0802 = New Global.System.Data.DataColumn("MaxFloorNum0802", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0802)
            Me.columnMaxFloorNum0901 = New Global.System.Data.DataColumn("MaxFloorNum0901", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0901)
            Me.columnMaxFloorNum0902 = New Global.System.Data.DataColumn("MaxFloorNum0902", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum0902)
            Me.columnMaxFloorNum1001 = New Global.System.Data.DataColumn("MaxFloorNum1001", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum1001)
            Me.columnMaxFloorNum1002 = New Global.System.Data.DataColumn("MaxFloorNum1002", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFloorNum1002)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable0Row() As Table0Row
            Return CType(Me.NewRow,Table0Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table0Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table0Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Table0RowChangedEvent) Is Nothing) Then
                RaiseEvent Table0RowChanged(Me, New Table0RowChangeEvent(CType(e.Row,Table0Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Table0RowChangingEvent) Is Nothing) Then
                RaiseEvent Table0RowChanging(Me, New Table0RowChangeEvent(CType(e.Row,Table0Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Table0RowDeletedEvent) Is Nothing) Then
                RaiseEvent Table0RowDeleted(Me, New Table0RowChangeEvent(CType(e.Row,Table0Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Table0RowDeletingEvent) Is Nothing) Then
                RaiseEvent Table0RowDeleting(Me, New Table0RowChangeEvent(CType(e.Row,Table0Row), e.Action))
            End If
        End Sub
        
        Public Sub RemoveTable0Row(ByVal row As Table0Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table0Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable0 As Table0DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable0 = CType(Me.Table,Table0DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable0.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable0.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable0.HousingNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.HousingNameColumn) = value
            End Set
        End Property
        
        Public Property MaxRidgeNum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxRidgeNumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxRidgeNumColumn) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0101() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0101Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0101Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0102() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0102Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0102Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0201() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0201Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0201Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0202() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0202Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0202Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0301() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0301Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0301Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0302() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0302Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0302Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0401() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0401Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0401Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0402() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0402Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0402Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0501() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0501Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0501Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0502() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0502Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0502Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0601() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0601Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0601Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0602() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0602Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0602Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0701() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0701Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0701Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0702() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0702Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0702Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0801() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0801Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0801Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0802() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0802Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0802Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0901() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0901Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0901Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum0902() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum0902Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum0902Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum1001() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum1001Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum1001Column) = value
            End Set
        End Property
        
        Public Property MaxFloorNum1002() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable0.MaxFloorNum1002Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable0.MaxFloorNum1002Column) = value
            End Set
        End Property
        
        Public Function IsHousingNameNull() As Boolean
            Return Me.IsNull(Me.tableTable0.HousingNameColumn)
        End Function
        
        Public Sub SetHousingNameNull()
            Me(Me.tableTable0.HousingNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMaxRidgeNumNull() As Boolean
            Return Me.IsNull(Me.tableTable0.MaxRidgeNumColumn)
        End Function
        
        Public Sub SetMaxRidgeNumNull()
            Me(Me.tableTable0.MaxRidgeNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMaxFloorNum0101Null() As Boolean
            Return Me.IsNull(Me.tableTable0.MaxFloorNum0101Column)
        End Function
        
        Public Sub SetMaxFloorNum0101Null()
            Me(Me.tableTable0.MaxFloorNum0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMaxFloorNum0102Null() As Boolean
            Return Me.IsNull(Me.tableTable0.MaxFloorNum0102Column)
        End Function
        
        Public Sub SetMaxFloorNum0102Null()
            Me(Me.tableTable0.MaxFloorNum0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMaxFloorNum0201Null() As Boolean
            Return Me.IsNull(Me.tableTable0.MaxFloorNum0201Column)
        End Function
        
        Public Sub SetMaxFloorNum0201Null()
            Me(Me.tableTable0.MaxFloorNum0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMaxFloorNum0202Null() As Boolean
            Return Me.IsNull(Me.tableTable0.MaxFloorNum0202Column)
        End Function
        
        Public Sub SetMaxFloorNum0202Null()
            Me(Me.tableTable0.MaxFloorNum0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMaxFloorNum0301Null() As Boolean
            Return Me.IsNull(Me.tableTable0.MaxFloorNum0301Column)
        End Function
        
    End Class
    
End Class
