Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table73_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHousingID)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumber)
            Me.columnFloorArea4101 = New Global.System.Data.DataColumn("FloorArea4101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4101)
            Me.columnFloorArea4102 = New Global.System.Data.DataColumn("FloorArea4102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4102)
            Me.columnFloorArea4103 = New Global.System.Data.DataColumn("FloorArea4103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4103)
            Me.columnFloorArea4104 = New Global.System.Data.DataColumn("FloorArea4104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4104)
            Me.columnFloorArea4105 = New Global.System.Data.DataColumn("FloorArea4105", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4105)
            Me.columnFloorArea4202 = New Global.System.Data.DataColumn("FloorArea4202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4202)
            Me.columnFloorArea4203 = New Global.System.Data.DataColumn("FloorArea4203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4203)
            Me.columnFloorArea4204 = New Global.System.Data.DataColumn("FloorArea4204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4204)
            Me.columnFloorArea4205 = New Global.System.Data.DataColumn("FloorArea4205", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4205)
            Me.columnFloorArea4302 = New Global.System.Data.DataColumn("FloorArea4302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4302)
            Me.columnFloorArea4303 = New Global.System.Data.DataColumn("FloorArea4303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4303)
            Me.columnFloorArea4304 = New Global.System.Data.DataColumn("FloorArea4304", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4304)
            Me.columnFloorArea4305 = New Global.System.Data.DataColumn("FloorArea4305", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4305)
            Me.columnFloorArea4402 = New Global.System.Data.DataColumn("FloorArea4402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4402)
            Me.columnFloorArea4403 = New Global.System.Data.DataColumn("FloorArea4403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4403)
            Me.columnFloorArea4404 = New Global.System.Data.DataColumn("FloorArea4404", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4404)
            Me.columnFloorArea4405 = New Global.System.Data.DataColumn("FloorArea4405", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea4405)
            Me.columnFloorArea5101 = New Global.System.Data.DataColumn("FloorArea5101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5101)
            Me.columnFloorArea5102 = New Global.System.Data.DataColumn("FloorArea5102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5102)
            Me.columnFloorArea5103 = New Global.System.Data.DataColumn("FloorArea5103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5103)
            Me.columnFloorArea5104 = New Global.System.Data.DataColumn("FloorArea5104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5104)
            Me.columnFloorArea5105 = New Global.System.Data.DataColumn("FloorArea5105", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5105)
            Me.columnFloorArea5202 = New Global.System.Data.DataColumn("FloorArea5202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5202)
            Me.columnFloorArea5203 = New Global.System.Data.DataColumn("FloorArea5203", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5203)
            Me.columnFloorArea5204 = New Global.System.Data.DataColumn("FloorArea5204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5204)
            Me.columnFloorArea5205 = New Global.System.Data.DataColumn("FloorArea5205", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5205)
            Me.columnFloorArea5302 = New Global.System.Data.DataColumn("FloorArea5302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5302)
            Me.columnFloorArea5303 = New Global.System.Data.DataColumn("FloorArea5303", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5303)
            Me.columnFloorArea5304 = New Global.System.Data.DataColumn("FloorArea5304", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5304)
            Me.columnFloorArea5305 = New Global.System.Data.DataColumn("FloorArea5305", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5305)
            Me.columnFloorArea5402 = New Global.System.Data.DataColumn("FloorArea5402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5402)
            Me.columnFloorArea5403 = New Global.System.Data.DataColumn("FloorArea5403", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5403)
            Me.columnFloorArea5404 = New Global.System.Data.DataColumn("FloorArea5404", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5404)
            Me.columnFloorArea5405 = New Global.System.Data.DataColumn("FloorArea5405", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea5405)
            Me.columnFloorArea6101 = New Global.System.Data.DataColumn("FloorArea6101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6101)
            Me.columnFloorArea6102 = New Global.System.Data.DataColumn("FloorArea6102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6102)
            Me.columnFloorArea6103 = New Global.System.Data.DataColumn("FloorArea6103", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6103)
            Me.columnFloorArea6104 = New Global.System.Data.DataColumn("FloorArea6104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6104)
            Me.columnFloorArea6201 = New Global.System.Data.DataColumn("FloorArea6201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6201)
            Me.columnFloorArea6202 = New Global.System.Data.DataColumn("FloorArea6202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6202)
            Me.columnFloorArea6203 = New Global.System.Data.DataColumn("FloorArea6203", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6203)
            Me.columnFloorArea6204 = New Global.System.Data.DataColumn("FloorArea6204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6204)
            Me.columnFloorArea6301 = New Global.System.Data.DataColumn("FloorArea6301", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6301)
            Me.columnFloorArea6302 = New Global.System.Data.DataColumn("FloorArea6302", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6302)
            Me.columnFloorArea6303 = New Global.System.Data.DataColumn("FloorArea6303", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6303)
            Me.columnFloorArea6304 = New Global.System.Data.DataColumn("FloorArea6304", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6304)
            Me.columnFloorArea6401 = New Global.System.Data.DataColumn("FloorArea6401", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6401)
            Me.columnFloorArea6402 = New Global.System.Data.DataColumn("FloorArea6402", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6402)
            Me.columnFloorArea6403 = New Global.System.Data.DataColumn("FloorArea6403", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6403)
            Me.columnFloorArea6404 = New Global.System.Data.DataColumn("FloorArea6404", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6404)
            Me.columnFloorArea6501 = New Global.System.Data.DataColumn("FloorArea6501", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6501)
            Me.columnFloorArea6502 = New Global.System.Data.DataColumn("FloorArea6502", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6502)
            Me.columnFloorArea6503 = New Global.System.Data.DataColumn("FloorArea6503", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6503)
            Me.columnFloorArea6504 = New Global.System.Data.DataColumn("FloorArea6504", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloorArea6504)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOther)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function New_Table73_1Row() As _Table73_1Row
            Return CType(Me.NewRow,_Table73_1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table73_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table73_1Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _Table73_1RowChanged(Me, New _Table73_1RowChangeEvent(CType(e.Row,_Table73_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _Table73_1RowChanging(Me, New _Table73_1RowChangeEvent(CType(e.Row,_Table73_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _Table73_1RowDeleted(Me, New _Table73_1RowChangeEvent(CType(e.Row,_Table73_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Table73_1RowDeleting(Me, New _Table73_1RowChangeEvent(CType(e.Row,_Table73_1Row), e.Action))
        End Sub
        
        Public Sub Remove_Table73_1Row(ByVal row As _Table73_1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table73_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table73_1 As _Table73_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table73_1 = CType(Me.Table,_Table73_1DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.table_Table73_1.IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Table73_1.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Number() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.NumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.NumberColumn) = value
            End Set
        End Property
        
        Public Property FloorArea4101() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4101Column) = value
            End Set
        End Property
        
        Public Property FloorArea4102() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4102Column) = value
            End Set
        End Property
        
        Public Property FloorArea4103() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4103Column) = value
            End Set
        End Property
        
        Public Property FloorArea4104() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4104Column) = value
            End Set
        End Property
        
        Public Property FloorArea4105() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4105Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4105Column) = value
            End Set
        End Property
        
        Public Property FloorArea4202() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4202Column) = value
            End Set
        End Property
        
        Public Property FloorArea4203() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4203Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4203Column) = value
            End Set
        End Property
        
        Public Property FloorArea4204() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4204Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4204Column) = value
            End Set
        End Property
        
        Public Property FloorArea4205() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4205Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4205Column) = value
            End Set
        End Property
        
        Public Property FloorArea4302() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4302Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4302Column) = value
            End Set
        End Property
        
        Public Property FloorArea4303() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4303Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4303Column) = value
            End Set
        End Property
        
        Public Property FloorArea4304() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4304Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4304Column) = value
            End Set
        End Property
        
        Public Property FloorArea4305() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4305Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4305Column) = value
            End Set
        End Property
        
        Public Property FloorArea4402() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4402Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4402Column) = value
            End Set
        End Property
        
        Public Property FloorArea4403() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4403Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4403Column) = value
            End Set
        End Property
        
        Public Property FloorArea4404() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4404Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4404Column) = value
            End Set
        End Property
        
        Public Property FloorArea4405() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea4405Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea4405Column) = value
            End Set
        End Property
        
        Public Property FloorArea5101() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5101Column) = value
            End Set
        End Property
        
        Public Property FloorArea5102() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5102Column) = value
            End Set
        End Property
        
        Public Property FloorArea5103() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5103Column) = value
            End Set
        End Property
        
        Public Property FloorArea5104() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5104Column) = value
            End Set
        End Property
        
        Public Property FloorArea5105() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5105Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5105Column) = value
            End Set
        End Property
        
        Public Property FloorArea5202() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5202Column) = value
            End Set
        End Property
        
        Public Property FloorArea5203() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5203Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5203Column) = value
            End Set
        End Property
        
        Public Property FloorArea5204() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5204Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5204Column) = value
            End Set
        End Property
        
        Public Property FloorArea5205() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5205Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5205Column) = value
            End Set
        End Property
        
    End Class
    
End Class
