Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table73DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnStructure1 = New Global.System.Data.DataColumn("Structure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructure1)
            Me.columnStructure2 = New Global.System.Data.DataColumn("Structure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructure2)
            Me.columnHeightMax = New Global.System.Data.DataColumn("HeightMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightMax)
            Me.columnHeightEavesMax = New Global.System.Data.DataColumn("HeightEavesMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightEavesMax)
            Me.columnFloorArea1101 = New Global.System.Data.DataColumn("FloorArea1101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1101)
            Me.columnFloorArea1102 = New Global.System.Data.DataColumn("FloorArea1102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1102)
            Me.columnFloorArea1103 = New Global.System.Data.DataColumn("FloorArea1103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1103)
            Me.columnFloorArea1104 = New Global.System.Data.DataColumn("FloorArea1104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1104)
            Me.columnFloorArea1105 = New Global.System.Data.DataColumn("FloorArea1105", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1105)
            Me.columnFloorArea1202 = New Global.System.Data.DataColumn("FloorArea1202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1202)
            Me.columnFloorArea1203 = New Global.System.Data.DataColumn("FloorArea1203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1203)
            Me.columnFloorArea1204 = New Global.System.Data.DataColumn("FloorArea1204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1204)
            Me.columnFloorArea1205 = New Global.System.Data.DataColumn("FloorArea1205", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1205)
            Me.columnFloorArea1302 = New Global.System.Data.DataColumn("FloorArea1302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1302)
            Me.columnFloorArea1303 = New Global.System.Data.DataColumn("FloorArea1303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1303)
            Me.columnFloorArea1304 = New Global.System.Data.DataColumn("FloorArea1304", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1304)
            Me.columnFloorArea1305 = New Global.System.Data.DataColumn("FloorArea1305", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1305)
            Me.columnFloorArea1402 = New Global.System.Data.DataColumn("FloorArea1402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1402)
            Me.columnFloorArea1403 = New Global.System.Data.DataColumn("FloorArea1403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1403)
            Me.columnFloorArea1404 = New Global.System.Data.DataColumn("FloorArea1404", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1404)
            Me.columnFloorArea1405 = New Global.System.Data.DataColumn("FloorArea1405", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1405)
            Me.columnFloorArea2101 = New Global.System.Data.DataColumn("FloorArea2101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2101)
            Me.columnFloorArea2102 = New Global.System.Data.DataColumn("FloorArea2102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2102)
            Me.columnFloorArea2103 = New Global.System.Data.DataColumn("FloorArea2103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2103)
            Me.columnFloorArea2104 = New Global.System.Data.DataColumn("FloorArea2104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2104)
            Me.columnFloorArea2105 = New Global.System.Data.DataColumn("FloorArea2105", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2105)
            Me.columnFloorArea2202 = New Global.System.Data.DataColumn("FloorArea2202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2202)
            Me.columnFloorArea2203 = New Global.System.Data.DataColumn("FloorArea2203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2203)
            Me.columnFloorArea2204 = New Global.System.Data.DataColumn("FloorArea2204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2204)
            Me.columnFloorArea2205 = New Global.System.Data.DataColumn("FloorArea2205", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2205)
            Me.columnFloorArea2302 = New Global.System.Data.DataColumn("FloorArea2302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2302)
            Me.columnFloorArea2303 = New Global.System.Data.DataColumn("FloorArea2303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2303)
            Me.columnFloorArea2304 = New Global.System.Data.DataColumn("FloorArea2304", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2304)
            Me.columnFloorArea2305 = New Global.System.Data.DataColumn("FloorArea2305", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2305)
            Me.columnFloorArea2402 = New Global.System.Data.DataColumn("FloorArea2402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2402)
            Me.columnFloorArea2403 = New Global.System.Data.DataColumn("FloorArea2403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2403)
            Me.columnFloorArea2404 = New Global.System.Data.DataColumn("FloorArea2404", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2404)
            Me.columnFloorArea2405 = New Global.System.Data.DataColumn("FloorArea2405", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea2405)
            Me.columnFloorArea3101 = New Global.System.Data.DataColumn("FloorArea3101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3101)
            Me.columnFloorArea3102 = New Global.System.Data.DataColumn("FloorArea3102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3102)
            Me.columnFloorArea3103 = New Global.System.Data.DataColumn("FloorArea3103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3103)
            Me.columnFloorArea3104 = New Global.System.Data.DataColumn("FloorArea3104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3104)
            Me.columnFloorArea3105 = New Global.System.Data.DataColumn("FloorArea3105", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3105)
            Me.columnFloorArea3202 = New Global.System.Data.DataColumn("FloorArea3202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3202)
            Me.columnFloorArea3203 = New Global.System.Data.DataColumn("FloorArea3203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3203)
            Me.columnFloorArea3204 = New Global.System.Data.DataColumn("FloorArea3204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3204)
            Me.columnFloorArea3205 = New Global.System.Data.DataColumn("FloorArea3205", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3205)
            Me.columnFloorArea3302 = New Global.System.Data.DataColumn("FloorArea3302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3302)
            Me.columnFloorArea3303 = New Global.System.Data.DataColumn("FloorArea3303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3303)
            Me.columnFloorArea3304 = New Global.System.Data.DataColumn("FloorArea3304", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3304)
            Me.columnFloorArea3305 = New Global.System.Data.DataColumn("FloorArea3305", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3305)
            Me.columnFloorArea3402 = New Global.System.Data.DataColumn("FloorArea3402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3402)
            Me.columnFloorArea3403 = New Global.System.Data.DataColumn("FloorArea3403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3403)
            Me.columnFloorArea3404 = New Global.System.Data.DataColumn("FloorArea3404", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3404)
            Me.columnFloorArea3405 = New Global.System.Data.DataColumn("FloorArea3405", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea3405)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable73Row() As Table73Row
            Return CType(Me.NewRow,Table73Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table73Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table73Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Table73RowChangedEvent) Is Nothing) Then
                RaiseEvent Table73RowChanged(Me, New Table73RowChangeEvent(CType(e.Row,Table73Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Table73RowChangingEvent) Is Nothing) Then
                RaiseEvent Table73RowChanging(Me, New Table73RowChangeEvent(CType(e.Row,Table73Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Table73RowDeletedEvent) Is Nothing) Then
                RaiseEvent Table73RowDeleted(Me, New Table73RowChangeEvent(CType(e.Row,Table73Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Table73RowDeletingEvent) Is Nothing) Then
                RaiseEvent Table73RowDeleting(Me, New Table73RowChangeEvent(CType(e.Row,Table73Row), e.Action))
            End If
        End Sub
        
        Public Sub RemoveTable73Row(ByVal row As Table73Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table73Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable73 As Table73DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable73 = CType(Me.Table,Table73DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable73.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable73.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable73.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Number() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable73.NumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.NumberColumn) = value
            End Set
        End Property
        
        Public Property ConstClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable73.ConstClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.ConstClassColumn) = value
            End Set
        End Property
        
        Public Property Structure1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.Structure1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.Structure1Column) = value
            End Set
        End Property
        
        Public Property Structure2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.Structure2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.Structure2Column) = value
            End Set
        End Property
        
        Public Property HeightMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.HeightMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.HeightMaxColumn) = value
            End Set
        End Property
        
        Public Property HeightEavesMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.HeightEavesMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.HeightEavesMaxColumn) = value
            End Set
        End Property
        
        Public Property FloorArea1101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1101Column) = value
            End Set
        End Property
        
        Public Property FloorArea1102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1102Column) = value
            End Set
        End Property
        
        Public Property FloorArea1103() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1103Column) = value
            End Set
        End Property
        
        Public Property FloorArea1104() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1104Column) = value
            End Set
        End Property
        
        Public Property FloorArea1105() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1105Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1105Column) = value
            End Set
        End Property
        
        Public Property FloorArea1202() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1202Column) = value
            End Set
        End Property
        
        Public Property FloorArea1203() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1203Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1203Column) = value
            End Set
        End Property
        
        Public Property FloorArea1204() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1204Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1204Column) = value
            End Set
        End Property
        
        Public Property FloorArea1205() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1205Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1205Column) = value
            End Set
        End Property
        
        Public Property FloorArea1302() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1302Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1302Column) = value
            End Set
        End Property
        
        Public Property FloorArea1303() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1303Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1303Column) = value
            End Set
        End Property
        
        Public Property FloorArea1304() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1304Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1304Column) = value
            End Set
        End Property
        
        Public Property FloorArea1305() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1305Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1305Column) = value
            End Set
        End Property
        
        Public Property FloorArea1402() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1402Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1402Column) = value
            End Set
        End Property
        
        Public Property FloorArea1403() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1403Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1403Column) = value
            End Set
        End Property
        
        Public Property FloorArea1404() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1404Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1404Column) = value
            End Set
        End Property
        
        Public Property FloorArea1405() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea1405Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea1405Column) = value
            End Set
        End Property
        
        Public Property FloorArea2101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea2101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea2101Column) = value
            End Set
        End Property
        
        Public Property FloorArea2102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea2102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea2102Column) = value
            End Set
        End Property
        
        Public Property FloorArea2103() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea2103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea2103Column) = value
            End Set
        End Property
        
        Public Property FloorArea2104() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea2104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea2104Column) = value
            End Set
        End Property
        
        Public Property FloorArea2105() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable73.FloorArea2105Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable73.FloorArea2105Column) = value
            End Set
        End Property
        
    End Class
    
End Class
