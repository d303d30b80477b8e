Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table72DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnFire4 = New Global.System.Data.DataColumn("Fire4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire4)
            Me.columnFire4Name = New Global.System.Data.DataColumn("Fire4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire4Name)
            Me.columnOtherAddress = New Global.System.Data.DataColumn("OtherAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAddress)
            Me.columnLoadWidth = New Global.System.Data.DataColumn("LoadWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadWidth)
            Me.columnLoadLength = New Global.System.Data.DataColumn("LoadLength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadLength)
            Me.columnSiteArea0101 = New Global.System.Data.DataColumn("SiteArea0101", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0101)
            Me.columnSiteArea0102 = New Global.System.Data.DataColumn("SiteArea0102", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0102)
            Me.columnSiteArea0103 = New Global.System.Data.DataColumn("SiteArea0103", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0103)
            Me.columnSiteArea0104 = New Global.System.Data.DataColumn("SiteArea0104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0104)
            Me.columnSiteArea0201 = New Global.System.Data.DataColumn("SiteArea0201", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0201)
            Me.columnSiteArea0202 = New Global.System.Data.DataColumn("SiteArea0202", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0202)
            Me.columnSiteArea0203 = New Global.System.Data.DataColumn("SiteArea0203", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0203)
            Me.columnSiteArea0204 = New Global.System.Data.DataColumn("SiteArea0204", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea0204)
            Me.columnSiteAreaUse01 = New Global.System.Data.DataColumn("SiteAreaUse01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse01)
            Me.columnSiteAreaUse02 = New Global.System.Data.DataColumn("SiteAreaUse02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse02)
            Me.columnSiteAreaUse03 = New Global.System.Data.DataColumn("SiteAreaUse03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse03)
            Me.columnSiteAreaUse04 = New Global.System.Data.DataColumn("SiteAreaUse04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse04)
            Me.columnSiteAreaCapacity1 = New Global.System.Data.DataColumn("SiteAreaCapacity1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity1)
            Me.columnSiteAreaCapacity2 = New Global.System.Data.DataColumn("SiteAreaCapacity2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity2)
            Me.columnSiteAreaCapacity3 = New Global.System.Data.DataColumn("SiteAreaCapacity3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity3)
            Me.columnSiteAreaCapacity4 = New Global.System.Data.DataColumn("SiteAreaCapacity4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity4)
            Me.columnSiteAreaRatio1 = New Global.System.Data.DataColumn("SiteAreaRatio1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio1)
            Me.columnSiteAreaRatio2 = New Global.System.Data.DataColumn("SiteAreaRatio2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio2)
            Me.columnSiteAreaRatio3 = New Global.System.Data.DataColumn("SiteAreaRatio3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio3)
            Me.columnSiteAreaRatio4 = New Global.System.Data.DataColumn("SiteAreaRatio4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio4)
            Me.columnSiteAreaCapacity = New Global.System.Data.DataColumn("SiteAreaCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaCapacity)
            Me.columnSiteAreaRatio = New Global.System.Data.DataColumn("SiteAreaRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaRatio)
            Me.columnSiteAreaNote = New Global.System.Data.DataColumn("SiteAreaNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaNote)
            Me.columnMainUseClass = New Global.System.Data.DataColumn("MainUseClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass)
            Me.columnMainUseName = New Global.System.Data.DataColumn("MainUseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseName)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnConstAreaArea1 = New Global.System.Data.DataColumn("ConstAreaArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea1)
            Me.columnConstAreaArea2 = New Global.System.Data.DataColumn("ConstAreaArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea2)
            Me.columnTotalAreaAll1 = New Global.System.Data.DataColumn("TotalAreaAll1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaAll1)
            Me.columnTotalAreaAll2 = New Global.System.Data.DataColumn("TotalAreaAll2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaAll2)
            Me.columnTotalAreaUnder1 = New Global.System.Data.DataColumn("TotalAreaUnder1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaUnder1)
            Me.columnTotalAreaUnder2 = New Global.System.Data.DataColumn("TotalAreaUnder2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaUnder2)
            Me.columnTotalAreaCommon1 = New Global.System.Data.DataColumn("TotalAreaCommon1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCommon1)
            Me.columnTotalAreaCommon2 = New Global.System.Data.DataColumn("TotalAreaCommon2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaCommon2)
            Me.columnTotalAreaGarage1 = New Global.System.Data.DataColumn("TotalAreaGarage1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaGarage1)
            Me.columnTotalAreaGarage2 = New Global.System.Data.DataColumn("TotalAreaGarage2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaGarage2)
            Me.columnTotalAreaResidence1 = New Global.System.Data.DataColumn("TotalAreaResidence1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaResidence1)
            Me.columnTotalAreaResidence2 = New Global.System.Data.DataColumn("TotalAreaResidence2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAreaResidence2)
            Me.columnBuildingNumb = New Global.System.Data.DataColumn("BuildingNumb", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNumb)
            Me.columnBuildingOther = New Global.System.Data.DataColumn("BuildingOther", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingOther)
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
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
        End Sub
        
        Public Function NewTable72Row() As Table72Row
            Return CType(Me.NewRow,Table72Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table72Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table72Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table72RowChanged(Me, New Table72RowChangeEvent(CType(e.Row,Table72Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table72RowChanging(Me, New Table72RowChangeEvent(CType(e.Row,Table72Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table72RowDeleted(Me, New Table72RowChangeEvent(CType(e.Row,Table72Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table72RowDeleting(Me, New Table72RowChangeEvent(CType(e.Row,Table72Row), e.Action))
        End Sub
        
        Public Sub RemoveTable72Row(ByVal row As Table72Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Partial Public Class Table72Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable72 As Table72DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable72 = CType(Me.Table,Table72DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable72.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable72.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable72.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.Address0102Column) = value
            End Set
        End Property
        
        Public Property Address0201() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.Address0201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.Address0201Column) = value
            End Set
        End Property
        
        Public Property Address0202() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.Address0202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.Address0202Column) = value
            End Set
        End Property
        
        Public Property Fire() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable72.FireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.FireColumn) = value
            End Set
        End Property
        
        Public Property Fire4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable72.Fire4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.Fire4Column) = value
            End Set
        End Property
        
        Public Property Fire4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.Fire4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.Fire4NameColumn) = value
            End Set
        End Property
        
        Public Property OtherAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.OtherAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.OtherAddressColumn) = value
            End Set
        End Property
        
        Public Property LoadWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.LoadWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.LoadWidthColumn) = value
            End Set
        End Property
        
        Public Property LoadLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.LoadLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.LoadLengthColumn) = value
            End Set
        End Property
        
        Public Property SiteArea0101() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0101Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0101Column) = value
            End Set
        End Property
        
        Public Property SiteArea0102() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0102Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0102Column) = value
            End Set
        End Property
        
        Public Property SiteArea0103() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0103Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0103Column) = value
            End Set
        End Property
        
        Public Property SiteArea0104() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0104Column) = value
            End Set
        End Property
        
        Public Property SiteArea0201() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0201Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0201Column) = value
            End Set
        End Property
        
        Public Property SiteArea0202() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0202Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0202Column) = value
            End Set
        End Property
        
        Public Property SiteArea0203() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0203Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0203Column) = value
            End Set
        End Property
        
        Public Property SiteArea0204() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteArea0204Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteArea0204Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaUse01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaUse01Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaUse02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaUse02Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaUse03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaUse03Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaUse04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaUse04Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaCapacity1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaCapacity1Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaCapacity2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaCapacity2Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaCapacity3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaCapacity3Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaCapacity4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaCapacity4Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaRatio1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaRatio1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
