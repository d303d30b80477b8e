Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table5DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnNumb As Global.System.Data.DataColumn
        
        Private columnFloor As Global.System.Data.DataColumn
        
        Private columnDiameter As Global.System.Data.DataColumn
        
        Private columnVdistance As Global.System.Data.DataColumn
        
        Private columnFloorHeight As Global.System.Data.DataColumn
        
        Private columnCeilingHeight As Global.System.Data.DataColumn
        
        Private columnUseClass1 As Global.System.Data.DataColumn
        
        Private columnUseName1 As Global.System.Data.DataColumn
        
        Private columnUseArea1 As Global.System.Data.DataColumn
        
        Private columnUseClass2 As Global.System.Data.DataColumn
        
        Private columnUseName2 As Global.System.Data.DataColumn
        
        Private columnUseArea2 As Global.System.Data.DataColumn
        
        Private columnUseClass3 As Global.System.Data.DataColumn
        
        Private columnUseName3 As Global.System.Data.DataColumn
        
        Private columnUseArea3 As Global.System.Data.DataColumn
        
        Private columnUseClass4 As Global.System.Data.DataColumn
        
        Private columnUseName4 As Global.System.Data.DataColumn
        
        Private columnUseArea4 As Global.System.Data.DataColumn
        
        Private columnUseClass5 As Global.System.Data.DataColumn
        
        Private columnUseName5 As Global.System.Data.DataColumn
        
        Private columnUseArea5 As Global.System.Data.DataColumn
        
        Private columnUseClass6 As Global.System.Data.DataColumn
        
        Private columnUseName6 As Global.System.Data.DataColumn
        
        Private columnUseArea6 As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnNumb = New Global.System.Data.DataColumn("Numb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumb)
            Me.columnFloor = New Global.System.Data.DataColumn("Floor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloor)
            Me.columnDiameter = New Global.System.Data.DataColumn("Diameter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiameter)
            Me.columnVdistance = New Global.System.Data.DataColumn("Vdistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVdistance)
            Me.columnFloorHeight = New Global.System.Data.DataColumn("FloorHeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorHeight)
            Me.columnCeilingHeight = New Global.System.Data.DataColumn("CeilingHeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCeilingHeight)
            Me.columnUseClass1 = New Global.System.Data.DataColumn("UseClass1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass1)
            Me.columnUseName1 = New Global.System.Data.DataColumn("UseName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName1)
            Me.columnUseArea1 = New Global.System.Data.DataColumn("UseArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea1)
            Me.columnUseClass2 = New Global.System.Data.DataColumn("UseClass2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass2)
            Me.columnUseName2 = New Global.System.Data.DataColumn("UseName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName2)
            Me.columnUseArea2 = New Global.System.Data.DataColumn("UseArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea2)
            Me.columnUseClass3 = New Global.System.Data.DataColumn("UseClass3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass3)
            Me.columnUseName3 = New Global.System.Data.DataColumn("UseName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName3)
            Me.columnUseArea3 = New Global.System.Data.DataColumn("UseArea3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea3)
            Me.columnUseClass4 = New Global.System.Data.DataColumn("UseClass4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass4)
            Me.columnUseName4 = New Global.System.Data.DataColumn("UseName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName4)
            Me.columnUseArea4 = New Global.System.Data.DataColumn("UseArea4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea4)
            Me.columnUseClass5 = New Global.System.Data.DataColumn("UseClass5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass5)
            Me.columnUseName5 = New Global.System.Data.DataColumn("UseName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName5)
            Me.columnUseArea5 = New Global.System.Data.DataColumn("UseArea5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea5)
            Me.columnUseClass6 = New Global.System.Data.DataColumn("UseClass6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass6)
            Me.columnUseName6 = New Global.System.Data.DataColumn("UseName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName6)
            Me.columnUseArea6 = New Global.System.Data.DataColumn("UseArea6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArea6)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable5Row() As Table5Row
            Return CType(Me.NewRow,Table5Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table5Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table5Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table5RowChanged(Me, New Table5RowChangeEvent(CType(e.Row,Table5Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table5RowChanging(Me, New Table5RowChangeEvent(CType(e.Row,Table5Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table5RowDeleted(Me, New Table5RowChangeEvent(CType(e.Row,Table5Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table5RowDeleting(Me, New Table5RowChangeEvent(CType(e.Row,Table5Row), e.Action))
        End Sub
        
        Public Sub RemoveTable5Row(ByVal row As Table5Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Event Table5RowChanged As Table5RowChangeEventHandler
        
        Public Event Table5RowChanging As Table5RowChangeEventHandler
        
        Public Event Table5RowDeleted As Table5RowChangeEventHandler
        
        Public Event Table5RowDeleting As Table5RowChangeEventHandler
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table5Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable5 As Table5DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable5 = CType(Me.Table,Table5DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable5.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable5.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable5.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Numb() As System.Int16
            Get
                Try 
                    Return CType(Me(Me.tableTable5.NumbColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.NumbColumn) = value
            End Set
        End Property
        
        Public Property Floor() As System.Int16
            Get
                Try 
                    Return CType(Me(Me.tableTable5.FloorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.FloorColumn) = value
            End Set
        End Property
        
        Public Property Diameter() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.DiameterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.DiameterColumn) = value
            End Set
        End Property
        
        Public Property Vdistance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.VdistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.VdistanceColumn) = value
            End Set
        End Property
        
        Public Property FloorHeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.FloorHeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.FloorHeightColumn) = value
            End Set
        End Property
        
        Public Property CeilingHeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.CeilingHeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.CeilingHeightColumn) = value
            End Set
        End Property
        
        Public Property UseClass1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseClass1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseClass1Column) = value
            End Set
        End Property
        
        Public Property UseName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseName1Column) = value
            End Set
        End Property
        
        Public Property UseArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseArea1Column) = value
            End Set
        End Property
        
        Public Property UseClass2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseClass2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseClass2Column) = value
            End Set
        End Property
        
        Public Property UseName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseName2Column) = value
            End Set
        End Property
        
        Public Property UseArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseArea2Column) = value
            End Set
        End Property
        
        Public Property UseClass3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseClass3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseClass3Column) = value
            End Set
        End Property
        
        Public Property UseName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseName3Column) = value
            End Set
        End Property
        
        Public Property UseArea3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseArea3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseArea3Column) = value
            End Set
        End Property
        
        Public Property UseClass4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseClass4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseClass4Column) = value
            End Set
        End Property
        
        Public Property UseName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseName4Column) = value
            End Set
        End Property
        
        Public Property UseArea4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseArea4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseArea4Column) = value
            End Set
        End Property
        
        Public Property UseClass5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseClass5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseClass5Column) = value
            End Set
        End Property
        
        Public Property UseName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseName5Column) = value
            End Set
        End Property
        
        Public Property UseArea5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseArea5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseArea5Column) = value
            End Set
        End Property
        
        Public Property UseClass6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseClass6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseClass6Column) = value
            End Set
        End Property
        
        Public Property UseName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseName6Column) = value
            End Set
        End Property
        
        Public Property UseArea6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable5.UseArea6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.UseArea6Column) = value
            End Set
        End Property
        
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.OtherColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable5.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable5.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable5.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable5.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNumbNull() As Boolean
            Return Me.IsNull(Me.tableTable5.NumbColumn)
        End Function
        
        Public Sub SetNumbNull()
            Me(Me.tableTable5.NumbColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorNull() As Boolean
            Return Me.IsNull(Me.tableTable5.FloorColumn)
        End Function
        
        Public Sub SetFloorNull()
            Me(Me.tableTable5.FloorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDiameterNull() As Boolean
            Return Me.IsNull(Me.tableTable5.DiameterColumn)
        End Function
        
        Public Sub SetDiameterNull()
            Me(Me.tableTable5.DiameterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVdistanceNull() As Boolean
            Return Me.IsNull(Me.tableTable5.VdistanceColumn)
        End Function
        
        Public Sub SetVdistanceNull()
            Me(Me.tableTable5.VdistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorHeightNull() As Boolean
            Return Me.IsNull(Me.tableTable5.FloorHeightColumn)
        End Function
        
        Public Sub SetFloorHeightNull()
            Me(Me.tableTable5.FloorHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCeilingHeightNull() As Boolean
            Return Me.IsNull(Me.tableTable5.CeilingHeightColumn)
        End Function
        
        Public Sub SetCeilingHeightNull()
            Me(Me.tableTable5.CeilingHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass1Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseClass1Column)
        End Function
        
        Public Sub SetUseClass1Null()
            Me(Me.tableTable5.UseClass1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName1Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseName1Column)
        End Function
        
        Public Sub SetUseName1Null()
            Me(Me.tableTable5.UseName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseArea1Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseArea1Column)
        End Function
        
        Public Sub SetUseArea1Null()
            Me(Me.tableTable5.UseArea1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass2Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseClass2Column)
        End Function
        
        Public Sub SetUseClass2Null()
            Me(Me.tableTable5.UseClass2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName2Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseName2Column)
        End Function
        
        Public Sub SetUseName2Null()
            Me(Me.tableTable5.UseName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseArea2Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseArea2Column)
        End Function
        
        Public Sub SetUseArea2Null()
            Me(Me.tableTable5.UseArea2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass3Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseClass3Column)
        End Function
        
        Public Sub SetUseClass3Null()
            Me(Me.tableTable5.UseClass3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName3Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseName3Column)
        End Function
        
        Public Sub SetUseName3Null()
            Me(Me.tableTable5.UseName3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseArea3Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseArea3Column)
        End Function
        
        Public Sub SetUseArea3Null()
            Me(Me.tableTable5.UseArea3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass4Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseClass4Column)
        End Function
        
        Public Sub SetUseClass4Null()
            Me(Me.tableTable5.UseClass4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName4Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseName4Column)
        End Function
        
        Public Sub SetUseName4Null()
            Me(Me.tableTable5.UseName4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseArea4Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseArea4Column)
        End Function
        
        Public Sub SetUseArea4Null()
            Me(Me.tableTable5.UseArea4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass5Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseClass5Column)
        End Function
        
        Public Sub SetUseClass5Null()
            Me(Me.tableTable5.UseClass5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName5Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseName5Column)
        End Function
        
        Public Sub SetUseName5Null()
            Me(Me.tableTable5.UseName5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseArea5Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseArea5Column)
        End Function
        
        Public Sub SetUseArea5Null()
            Me(Me.tableTable5.UseArea5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass6Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseClass6Column)
        End Function
        
        Public Sub SetUseClass6Null()
            Me(Me.tableTable5.UseClass6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName6Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseName6Column)
        End Function
        
        Public Sub SetUseName6Null()
            Me(Me.tableTable5.UseName6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseArea6Null() As Boolean
            Return Me.IsNull(Me.tableTable5.UseArea6Column)
        End Function
        
        Public Sub SetUseArea6Null()
            Me(Me.tableTable5.UseArea6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableTable5.OtherColumn)
        End Function
        
        Public Sub SetOtherNull()
            Me(Me.tableTable5.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTable5.NoteColumn)
        End Function
        
    End Class
    
End Class
