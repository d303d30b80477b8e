Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table75DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnFire = MyBase.Columns("Fire")
            Me.columnOtherAddress = MyBase.Columns("OtherAddress")
            Me.columnMainUseClass = MyBase.Columns("MainUseClass")
            Me.columnMainUseName = MyBase.Columns("MainUseName")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnStructure1 = MyBase.Columns("Structure1")
            Me.columnStructure2 = MyBase.Columns("Structure2")
            Me.columnLayerNum1 = MyBase.Columns("LayerNum1")
            Me.columnLayerNum2 = MyBase.Columns("LayerNum2")
            Me.columnHeightMax = MyBase.Columns("HeightMax")
            Me.columnHeightEavesMax = MyBase.Columns("HeightEavesMax")
            Me.columnSiteArea = MyBase.Columns("SiteArea")
            Me.columnConstArea1 = MyBase.Columns("ConstArea1")
            Me.columnConstArea2 = MyBase.Columns("ConstArea2")
            Me.columnConstAreaRatio = MyBase.Columns("ConstAreaRatio")
            Me.columnTotalArea1 = MyBase.Columns("TotalArea1")
            Me.columnTotalArea2 = MyBase.Columns("TotalArea2")
            Me.columnTotalAreaCapacity = MyBase.Columns("TotalAreaCapacity")
            Me.columnContiDateYear = MyBase.Columns("ContiDateYear")
            Me.columnContiDateMonth = MyBase.Columns("ContiDateMonth")
            Me.columnContiDateDay = MyBase.Columns("ContiDateDay")
            Me.columnReason = MyBase.Columns("Reason")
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
            Me.columnFire = New Global.System.Data.DataColumn("Fire", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire)
            Me.columnOtherAddress = New Global.System.Data.DataColumn("OtherAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAddress)
            Me.columnMainUseClass = New Global.System.Data.DataColumn("MainUseClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass)
            Me.columnMainUseName = New Global.System.Data.DataColumn("MainUseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseName)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnStructure1 = New Global.System.Data.DataColumn("Structure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructure1)
            Me.columnStructure2 = New Global.System.Data.DataColumn("Structure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructure2)
            Me.columnLayerNum1 = New Global.System.Data.DataColumn("LayerNum1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerNum1)
            Me.columnLayerNum2 = New Global.System.Data.DataColumn("LayerNum2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerNum2)
            Me.columnHeightMax = New Global.System.Data.DataColumn("HeightMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightMax)
            Me.columnHeightEavesMax = New Global.System.Data.DataColumn("HeightEavesMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightEavesMax)
            Me.columnSiteArea = New Global.System.Data.DataColumn("SiteArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea)
            Me.columnConstArea1 = New Global.System.Data.DataColumn("ConstArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstArea1)
            Me.columnConstArea2 = New Global.System.Data.DataColumn("ConstArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstArea2)
            Me.columnConstAreaRatio = New Global.System.Data.DataColumn("ConstAreaRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaRatio)
            Me.columnTotalArea1 = New Global.System.Data.DataColumn("TotalArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalArea1)
            Me.columnTotalArea2 = New Global.System.Data.DataColumn("TotalArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalArea2)
            Me.columnTotalAreaCapacity = New Global.System.Data.DataColumn("TotalAreaCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCapacity)
            Me.columnContiDateYear = New Global.System.Data.DataColumn("ContiDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContiDateYear)
            Me.columnContiDateMonth = New Global.System.Data.DataColumn("ContiDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContiDateMonth)
            Me.columnContiDateDay = New Global.System.Data.DataColumn("ContiDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContiDateDay)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable75Row() As Table75Row
            Return CType(Me.NewRow,Table75Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table75Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table75Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table75RowChanged(Me, New Table75RowChangeEvent(CType(e.Row,Table75Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table75RowChanging(Me, New Table75RowChangeEvent(CType(e.Row,Table75Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table75RowDeleted(Me, New Table75RowChangeEvent(CType(e.Row,Table75Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table75RowDeleting(Me, New Table75RowChangeEvent(CType(e.Row,Table75Row), e.Action))
        End Sub
        
        Public Sub RemoveTable75Row(ByVal row As Table75Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table75Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable75 As Table75DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable75 = CType(Me.Table,Table75DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable75.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable75.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable75.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.Address0102Column) = value
            End Set
        End Property
        
        Public Property Address0201() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.Address0201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.Address0201Column) = value
            End Set
        End Property
        
        Public Property Address0202() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.Address0202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.Address0202Column) = value
            End Set
        End Property
        
        Public Property Fire() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable75.FireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.FireColumn) = value
            End Set
        End Property
        
        Public Property OtherAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.OtherAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.OtherAddressColumn) = value
            End Set
        End Property
        
        Public Property MainUseClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.MainUseClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.MainUseClassColumn) = value
            End Set
        End Property
        
        Public Property MainUseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.MainUseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.MainUseNameColumn) = value
            End Set
        End Property
        
        Public Property ConstClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ConstClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ConstClassColumn) = value
            End Set
        End Property
        
        Public Property Structure1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.Structure1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.Structure1Column) = value
            End Set
        End Property
        
        Public Property Structure2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.Structure2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.Structure2Column) = value
            End Set
        End Property
        
        Public Property LayerNum1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable75.LayerNum1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.LayerNum1Column) = value
            End Set
        End Property
        
        Public Property LayerNum2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable75.LayerNum2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.LayerNum2Column) = value
            End Set
        End Property
        
        Public Property HeightMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.HeightMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.HeightMaxColumn) = value
            End Set
        End Property
        
        Public Property HeightEavesMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.HeightEavesMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.HeightEavesMaxColumn) = value
            End Set
        End Property
        
        Public Property SiteArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.SiteAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.SiteAreaColumn) = value
            End Set
        End Property
        
        Public Property ConstArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ConstArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ConstArea1Column) = value
            End Set
        End Property
        
        Public Property ConstArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ConstArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ConstArea2Column) = value
            End Set
        End Property
        
        Public Property ConstAreaRatio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ConstAreaRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ConstAreaRatioColumn) = value
            End Set
        End Property
        
        Public Property TotalArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.TotalArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.TotalArea1Column) = value
            End Set
        End Property
        
        Public Property TotalArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.TotalArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.TotalArea2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaCapacity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable75.TotalAreaCapacityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.TotalAreaCapacityColumn) = value
            End Set
        End Property
        
        Public Property ContiDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ContiDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ContiDateYearColumn) = value
            End Set
        End Property
        
        Public Property ContiDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ContiDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ContiDateMonthColumn) = value
            End Set
        End Property
        
        Public Property ContiDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ContiDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ContiDateDayColumn) = value
            End Set
        End Property
        
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.ReasonColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable75.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable75.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable75.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable75.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable75.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable75.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable75.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable75.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0201Null() As Boolean
            Return Me.IsNull(Me.tableTable75.Address0201Column)
        End Function
        
        Public Sub SetAddress0201Null()
            Me(Me.tableTable75.Address0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0202Null() As Boolean
            Return Me.IsNull(Me.tableTable75.Address0202Column)
        End Function
        
        Public Sub SetAddress0202Null()
            Me(Me.tableTable75.Address0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFireNull() As Boolean
            Return Me.IsNull(Me.tableTable75.FireColumn)
        End Function
        
        Public Sub SetFireNull()
            Me(Me.tableTable75.FireColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOtherAddressNull() As Boolean
            Return Me.IsNull(Me.tableTable75.OtherAddressColumn)
        End Function
        
        Public Sub SetOtherAddressNull()
            Me(Me.tableTable75.OtherAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseClassNull() As Boolean
            Return Me.IsNull(Me.tableTable75.MainUseClassColumn)
        End Function
        
        Public Sub SetMainUseClassNull()
            Me(Me.tableTable75.MainUseClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseNameNull() As Boolean
            Return Me.IsNull(Me.tableTable75.MainUseNameColumn)
        End Function
        
        Public Sub SetMainUseNameNull()
            Me(Me.tableTable75.MainUseNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstClassNull() As Boolean
            Return Me.IsNull(Me.tableTable75.ConstClassColumn)
        End Function
        
        Public Sub SetConstClassNull()
            Me(Me.tableTable75.ConstClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructure1Null() As Boolean
            Return Me.IsNull(Me.tableTable75.Structure1Column)
        End Function
        
        Public Sub SetStructure1Null()
            Me(Me.tableTable75.Structure1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructure2Null() As Boolean
            Return Me.IsNull(Me.tableTable75.Structure2Column)
        End Function
        
        Public Sub SetStructure2Null()
            Me(Me.tableTable75.Structure2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLayerNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable75.LayerNum1Column)
        End Function
        
        Public Sub SetLayerNum1Null()
            Me(Me.tableTable75.LayerNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLayerNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable75.LayerNum2Column)
        End Function
        
        Public Sub SetLayerNum2Null()
            Me(Me.tableTable75.LayerNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHeightMaxNull() As Boolean
            Return Me.IsNull(Me.tableTable75.HeightMaxColumn)
        End Function
        
        Public Sub SetHeightMaxNull()
            Me(Me.tableTable75.HeightMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHeightEavesMaxNull() As Boolean
            Return Me.IsNull(Me.tableTable75.HeightEavesMaxColumn)
        End Function
        
        Public Sub SetHeightEavesMaxNull()
            Me(Me.tableTable75.HeightEavesMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaNull() As Boolean
            Return Me.IsNull(Me.tableTable75.SiteAreaColumn)
        End Function
        
        Public Sub SetSiteAreaNull()
            Me(Me.tableTable75.SiteAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
