Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table27DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property PeriodMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodMonth
            End Get
        End Property
        
        Friend ReadOnly Property ConstClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConstClass
            End Get
        End Property
        
        Friend ReadOnly Property MainUseNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseNum
            End Get
        End Property
        
        Friend ReadOnly Property MainUseClass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseClass1
            End Get
        End Property
        
        Friend ReadOnly Property MainUseClass2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseClass2
            End Get
        End Property
        
        Friend ReadOnly Property MainUseClass3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainUseClass3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingNum1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingNum2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingNum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingNum3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingUseClass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingUseClass1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingUseClass2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingUseClass2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingUseClass3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingUseClass3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingUse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingUse1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingUse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingUse2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingUse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingUse3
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
        
        Friend ReadOnly Property BuildingStructure3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingStructure3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingFloorArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingFloorArea1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingFloorArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingFloorArea2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingFloorArea3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingFloorArea3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingConstExpense1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingConstExpense1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingConstExpense2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingConstExpense2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingConstExpense3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingConstExpense3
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
        
        Friend ReadOnly Property BuildingLayer3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayer3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayerUnder1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayerUnder1
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayerUnder2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayerUnder2
            End Get
        End Property
        
        Friend ReadOnly Property BuildingLayerUnder3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingLayerUnder3
            End Get
        End Property
        
        Friend ReadOnly Property BuildingSiteAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildingSiteArea
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As Table27Row
            Get
                Return CType(Me.Rows(index),Table27Row)
            End Get
        End Property
        
        Public Overloads Sub AddTable27Row(ByVal row As Table27Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddTable27Row( _
                    ByVal HousingID As Integer,  _
                    ByVal OwnerClass As Short,  _
                    ByVal OwnerType As Short,  _
                    ByVal OwnerCapital As Integer,  _
                    ByVal Address0101 As String,  _
                    ByVal Address0102 As String,  _
                    ByVal CityPlan As Short,  _
                    ByVal StartDateYear As String,  _
                    ByVal StartDateMonth As String,  _
                    ByVal StartDateDay As String,  _
                    ByVal CompletDateYear As String,  _
                    ByVal CompletDateMonth As String,  _
                    ByVal CompletDateDay As String,  _
                    ByVal PeriodYear As Short,  _
                    ByVal PeriodMonth As Short,  _
                    ByVal ConstClass As Short,  _
                    ByVal MainUseNum As Short,  _
                    ByVal MainUseClass1 As Short,  _
                    ByVal MainUseClass2 As Short,  _
                    ByVal MainUseClass3 As Short,  _
                    ByVal BuildingNum1 As String,  _
                    ByVal BuildingNum2 As String,  _
                    ByVal BuildingNum3 As String,  _
                    ByVal BuildingUseClass1 As String,  _
                    ByVal BuildingUseClass2 As String,  _
                    ByVal BuildingUseClass3 As String,  _
                    ByVal BuildingUse1 As Short,  _
                    ByVal BuildingUse2 As Short,  _
                    ByVal BuildingUse3 As Short,  _
                    ByVal BuildingStructure1 As Short,  _
                    ByVal BuildingStructure2 As Short,  _
                    ByVal BuildingStructure3 As Short,  _
                    ByVal BuildingFloorArea1 As Double,  _
                    ByVal BuildingFloorArea2 As Double,  _
                    ByVal BuildingFloorArea3 As Double,  _
                    ByVal BuildingConstExpense1 As Integer,  _
                    ByVal BuildingConstExpense2 As Integer,  _
                    ByVal BuildingConstExpense3 As Integer,  _
                    ByVal BuildingLayer1 As Short,  _
                    ByVal BuildingLayer2 As Short,  _
                    ByVal BuildingLayer3 As Short,  _
                    ByVal BuildingLayerUnder1 As Short,  _
                    ByVal BuildingLayerUnder2 As Short,  _
                    ByVal BuildingLayerUnder3 As Short,  _
                    ByVal BuildingSiteArea As Double) As Table27Row
            Dim rowTable27Row As Table27Row = CType(Me.NewRow,Table27Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, OwnerClass, OwnerType, OwnerCapital, Address0101, Address0102, CityPlan, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, PeriodYear, PeriodMonth, ConstClass, MainUseNum, MainUseClass1, MainUseClass2, MainUseClass3, BuildingNum1, BuildingNum2, BuildingNum3, BuildingUseClass1, BuildingUseClass2, BuildingUseClass3, BuildingUse1, BuildingUse2, BuildingUse3, BuildingStructure1, BuildingStructure2, BuildingStructure3, BuildingFloorArea1, BuildingFloorArea2, BuildingFloorArea3, BuildingConstExpense1, BuildingConstExpense2, BuildingConstExpense3, BuildingLayer1, BuildingLayer2, BuildingLayer3, BuildingLayerUnder1, BuildingLayerUnder2, BuildingLayerUnder3, BuildingSiteArea}
            rowTable27Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable27Row)
            Return rowTable27Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As Table27Row
            Return CType(Me.Rows.Find(New Object() {ID}),Table27Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table27DataTable = CType(MyBase.Clone,Table27DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table27DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnOwnerClass = MyBase.Columns("OwnerClass")
            Me.columnOwnerType = MyBase.Columns("OwnerType")
            Me.columnOwnerCapital = MyBase.Columns("OwnerCapital")
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnCityPlan = MyBase.Columns("CityPlan")
            Me.columnStartDateYear = MyBase.Columns("StartDateYear")
            Me.columnStartDateMonth = MyBase.Columns("StartDateMonth")
            Me.columnStartDateDay = MyBase.Columns("StartDateDay")
            Me.columnCompletDateYear = MyBase.Columns("CompletDateYear")
            Me.columnCompletDateMonth = MyBase.Columns("CompletDateMonth")
            Me.columnCompletDateDay = MyBase.Columns("CompletDateDay")
            Me.columnPeriodYear = MyBase.Columns("PeriodYear")
            Me.columnPeriodMonth = MyBase.Columns("PeriodMonth")
            Me.columnConstClass = MyBase.Columns("ConstClass")
            Me.columnMainUseNum = MyBase.Columns("MainUseNum")
            Me.columnMainUseClass1 = MyBase.Columns("MainUseClass1")
            Me.columnMainUseClass2 = MyBase.Columns("MainUseClass2")
            Me.columnMainUseClass3 = MyBase.Columns("MainUseClass3")
            Me.columnBuildingNum1 = MyBase.Columns("BuildingNum1")
            Me.columnBuildingNum2 = MyBase.Columns("BuildingNum2")
            Me.columnBuildingNum3 = MyBase.Columns("BuildingNum3")
            Me.columnBuildingUseClass1 = MyBase.Columns("BuildingUseClass1")
            Me.columnBuildingUseClass2 = MyBase.Columns("BuildingUseClass2")
            Me.columnBuildingUseClass3 = MyBase.Columns("BuildingUseClass3")
            Me.columnBuildingUse1 = MyBase.Columns("BuildingUse1")
            Me.columnBuildingUse2 = MyBase.Columns("BuildingUse2")
            Me.columnBuildingUse3 = MyBase.Columns("BuildingUse3")
            Me.columnBuildingStructure1 = MyBase.Columns("BuildingStructure1")
            Me.columnBuildingStructure2 = MyBase.Columns("BuildingStructure2")
            Me.columnBuildingStructure3 = MyBase.Columns("BuildingStructure3")
            Me.columnBuildingFloorArea1 = MyBase.Columns("BuildingFloorArea1")
            Me.columnBuildingFloorArea2 = MyBase.Columns("BuildingFloorArea2")
            Me.columnBuildingFloorArea3 = MyBase.Columns("BuildingFloorArea3")
            Me.columnBuildingConstExpense1 = MyBase.Columns("BuildingConstExpense1")
            Me.columnBuildingConstExpense2 = MyBase.Columns("BuildingConstExpense2")
            Me.columnBuildingConstExpense3 = MyBase.Columns("BuildingConstExpense3")
            Me.columnBuildingLayer1 = MyBase.Columns("BuildingLayer1")
            Me.columnBuildingLayer2 = MyBase.Columns("BuildingLayer2")
            Me.columnBuildingLayer3 = MyBase.Columns("BuildingLayer3")
            Me.columnBuildingLayerUnder1 = MyBase.Columns("BuildingLayerUnder1")
            Me.columnBuildingLayerUnder2 = MyBase.Columns("BuildingLayerUnder2")
            Me.columnBuildingLayerUnder3 = MyBase.Columns("BuildingLayerUnder3")
            Me.columnBuildingSiteArea = MyBase.Columns("BuildingSiteArea")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnOwnerClass = New Global.System.Data.DataColumn("OwnerClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerClass)
            Me.columnOwnerType = New Global.System.Data.DataColumn("OwnerType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerType)
            Me.columnOwnerCapital = New Global.System.Data.DataColumn("OwnerCapital", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerCapital)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnCityPlan = New Global.System.Data.DataColumn("CityPlan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityPlan)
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
            Me.columnPeriodYear = New Global.System.Data.DataColumn("PeriodYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodYear)
            Me.columnPeriodMonth = New Global.System.Data.DataColumn("PeriodMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodMonth)
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnMainUseNum = New Global.System.Data.DataColumn("MainUseNum", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseNum)
            Me.columnMainUseClass1 = New Global.System.Data.DataColumn("MainUseClass1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass1)
            Me.columnMainUseClass2 = New Global.System.Data.DataColumn("MainUseClass2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass2)
            Me.columnMainUseClass3 = New Global.System.Data.DataColumn("MainUseClass3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainUseClass3)
            Me.columnBuildingNum1 = New Global.System.Data.DataColumn("BuildingNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNum1)
            Me.columnBuildingNum2 = New Global.System.Data.DataColumn("BuildingNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNum2)
            Me.columnBuildingNum3 = New Global.System.Data.DataColumn("BuildingNum3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingNum3)
            Me.columnBuildingUseClass1 = New Global.System.Data.DataColumn("BuildingUseClass1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUseClass1)
            Me.columnBuildingUseClass2 = New Global.System.Data.DataColumn("BuildingUseClass2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUseClass2)
            Me.columnBuildingUseClass3 = New Global.System.Data.DataColumn("BuildingUseClass3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUseClass3)
            Me.columnBuildingUse1 = New Global.System.Data.DataColumn("BuildingUse1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUse1)
            Me.columnBuildingUse2 = New Global.System.Data.DataColumn("BuildingUse2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUse2)
            Me.columnBuildingUse3 = New Global.System.Data.DataColumn("BuildingUse3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingUse3)
            Me.columnBuildingStructure1 = New Global.System.Data.DataColumn("BuildingStructure1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure1)
            Me.columnBuildingStructure2 = New Global.System.Data.DataColumn("BuildingStructure2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure2)
            Me.columnBuildingStructure3 = New Global.System.Data.DataColumn("BuildingStructure3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure3)
            Me.columnBuildingFloorArea1 = New Global.System.Data.DataColumn("BuildingFloorArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingFloorArea1)
            Me.columnBuildingFloorArea2 = New Global.System.Data.DataColumn("BuildingFloorArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingFloorArea2)
            Me.columnBuildingFloorArea3 = New Global.System.Data.DataColumn("BuildingFloorArea3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingFloorArea3)
            Me.columnBuildingConstExpense1 = New Global.System.Data.DataColumn("BuildingConstExpense1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingConstExpense1)
            Me.columnBuildingConstExpense2 = New Global.System.Data.DataColumn("BuildingConstExpense2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingConstExpense2)
            Me.columnBuildingConstExpense3 = New Global.System.Data.DataColumn("BuildingConstExpense3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingConstExpense3)
            Me.columnBuildingLayer1 = New Global.System.Data.DataColumn("BuildingLayer1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer1)
            Me.columnBuildingLayer2 = New Global.System.Data.DataColumn("BuildingLayer2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer2)
            Me.columnBuildingLayer3 = New Global.System.Data.DataColumn("BuildingLayer3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer3)
            Me.columnBuildingLayerUnder1 = New Global.System.Data.DataColumn("BuildingLayerUnder1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayerUnder1)
            Me.columnBuildingLayerUnder2 = New Global.System.Data.DataColumn("BuildingLayerUnder2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayerUnder2)
            Me.columnBuildingLayerUnder3 = New Global.System.Data.DataColumn("BuildingLayerUnder3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayerUnder3)
            Me.columnBuildingSiteArea = New Global.System.Data.DataColumn("BuildingSiteArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingSiteArea)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable27Row() As Table27Row
            Return CType(Me.NewRow,Table27Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table27Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table27Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table27RowChanged(Me, New Table27RowChangeEvent(CType(e.Row,Table27Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table27RowChanging(Me, New Table27RowChangeEvent(CType(e.Row,Table27Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table27RowDeleted(Me, New Table27RowChangeEvent(CType(e.Row,Table27Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table27RowDeleting(Me, New Table27RowChangeEvent(CType(e.Row,Table27Row), e.Action))
        End Sub
        
        Public Sub RemoveTable27Row(ByVal row As Table27Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class Table27Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable27 As Table27DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable27 = CType(Me.Table,Table27DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable27.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable27.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable27.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property OwnerClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.OwnerClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.OwnerClassColumn) = value
            End Set
        End Property
        
        Public Property OwnerType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.OwnerTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.OwnerTypeColumn) = value
            End Set
        End Property
        
        Public Property OwnerCapital() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable27.OwnerCapitalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.OwnerCapitalColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.Address0102Column) = value
            End Set
        End Property
        
        Public Property CityPlan() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.CityPlanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.CityPlanColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property PeriodYear() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.PeriodYearColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.PeriodYearColumn) = value
            End Set
        End Property
        
        Public Property PeriodMonth() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.PeriodMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.PeriodMonthColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
