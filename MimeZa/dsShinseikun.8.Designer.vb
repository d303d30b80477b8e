Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table14_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Friend ReadOnly Property SiteAddress11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress11
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress12
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress21
            End Get
        End Property
        
        Friend ReadOnly Property SiteAddress22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAddress22
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse
            End Get
        End Property
        
        Friend ReadOnly Property SiteAreaOtherAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaOtherAddress
            End Get
        End Property
        
        Friend ReadOnly Property StructureClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureClass
            End Get
        End Property
        
        Friend ReadOnly Property StructureClassNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureClassName
            End Get
        End Property
        
        Friend ReadOnly Property StructureHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureHeight
            End Get
        End Property
        
        Friend ReadOnly Property StructureConst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureConst1
            End Get
        End Property
        
        Friend ReadOnly Property StructureConst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureConst2
            End Get
        End Property
        
        Friend ReadOnly Property StructureArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureArea1
            End Get
        End Property
        
        Friend ReadOnly Property StructureArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureArea2
            End Get
        End Property
        
        Friend ReadOnly Property StructureNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureNum1
            End Get
        End Property
        
        Friend ReadOnly Property StructureNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureNum2
            End Get
        End Property
        
        Friend ReadOnly Property StructureOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureOther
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
        
        Friend ReadOnly Property PermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermission
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Table14_1Row
            Get
                Return CType(Me.Rows(index),_Table14_1Row)
            End Get
        End Property
        
        Public Overloads Sub Add_Table14_1Row(ByVal row As _Table14_1Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function Add_Table14_1Row( _
                    ByVal HousingID As Integer,  _
                    ByVal ConstName As String,  _
                    ByVal ConstRegist As String,  _
                    ByVal ConstNum As String,  _
                    ByVal ConstOfficeName As String,  _
                    ByVal ConstMail As String,  _
                    ByVal ConstAddress1 As String,  _
                    ByVal ConstAddress2 As String,  _
                    ByVal ConstTel As String,  _
                    ByVal SiteAddress11 As String,  _
                    ByVal SiteAddress12 As String,  _
                    ByVal SiteAddress21 As String,  _
                    ByVal SiteAddress22 As String,  _
                    ByVal SiteAreaUse As String,  _
                    ByVal SiteAreaOtherAddress As String,  _
                    ByVal StructureClass As String,  _
                    ByVal StructureClassName As String,  _
                    ByVal StructureHeight As Double,  _
                    ByVal StructureConst1 As Short,  _
                    ByVal StructureConst2 As String,  _
                    ByVal StructureArea1 As Double,  _
                    ByVal StructureArea2 As Double,  _
                    ByVal StructureNum1 As Short,  _
                    ByVal StructureNum2 As Short,  _
                    ByVal StructureOther As String,  _
                    ByVal StartDateYear As String,  _
                    ByVal StartDateMonth As String,  _
                    ByVal StartDateDay As String,  _
                    ByVal CompletDateYear As String,  _
                    ByVal CompletDateMonth As String,  _
                    ByVal CompletDateDay As String,  _
                    ByVal SpecDate01Num As String,  _
                    ByVal SpecDate01Year As String,  _
                    ByVal SpecDate01Month As String,  _
                    ByVal SpecDate01Day As String,  _
                    ByVal SpecDate01Name As String,  _
                    ByVal SpecDate02Num As String,  _
                    ByVal SpecDate02Year As String,  _
                    ByVal SpecDate02Month As String,  _
                    ByVal SpecDate02Day As String,  _
                    ByVal SpecDate02Name As String,  _
                    ByVal Permission As String) As _Table14_1Row
            Dim row_Table14_1 As _Table14_1Row = CType(Me.NewRow,_Table14_1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, SiteAddress11, SiteAddress12, SiteAddress21, SiteAddress22, SiteAreaUse, SiteAreaOtherAddress, StructureClass, StructureClassName, StructureHeight, StructureConst1, StructureConst2, StructureArea1, StructureArea2, StructureNum1, StructureNum2, StructureOther, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecDate02Name, Permission}
            row_Table14_1.ItemArray = columnValuesArray
            Me.Rows.Add(row_Table14_1)
            Return row_Table14_1
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As _Table14_1Row
            Return CType(Me.Rows.Find(New Object() {ID}),_Table14_1Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Table14_1DataTable = CType(MyBase.Clone,_Table14_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Table14_1DataTable
        End Function
        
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
            Me.columnSiteAddress11 = MyBase.Columns("SiteAddress11")
            Me.columnSiteAddress12 = MyBase.Columns("SiteAddress12")
            Me.columnSiteAddress21 = MyBase.Columns("SiteAddress21")
            Me.columnSiteAddress22 = MyBase.Columns("SiteAddress22")
            Me.columnSiteAreaUse = MyBase.Columns("SiteAreaUse")
            Me.columnSiteAreaOtherAddress = MyBase.Columns("SiteAreaOtherAddress")
            Me.columnStructureClass = MyBase.Columns("StructureClass")
            Me.columnStructureClassName = MyBase.Columns("StructureClassName")
            Me.columnStructureHeight = MyBase.Columns("StructureHeight")
            Me.columnStructureConst1 = MyBase.Columns("StructureConst1")
            Me.columnStructureConst2 = MyBase.Columns("StructureConst2")
            Me.columnStructureArea1 = MyBase.Columns("StructureArea1")
            Me.columnStructureArea2 = MyBase.Columns("StructureArea2")
            Me.columnStructureNum1 = MyBase.Columns("StructureNum1")
            Me.columnStructureNum2 = MyBase.Columns("StructureNum2")
            Me.columnStructureOther = MyBase.Columns("StructureOther")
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
            Me.columnPermission = MyBase.Columns("Permission")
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
            Me.columnSiteAddress11 = New Global.System.Data.DataColumn("SiteAddress11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress11)
            Me.columnSiteAddress12 = New Global.System.Data.DataColumn("SiteAddress12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress12)
            Me.columnSiteAddress21 = New Global.System.Data.DataColumn("SiteAddress21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress21)
            Me.columnSiteAddress22 = New Global.System.Data.DataColumn("SiteAddress22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress22)
            Me.columnSiteAreaUse = New Global.System.Data.DataColumn("SiteAreaUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse)
            Me.columnSiteAreaOtherAddress = New Global.System.Data.DataColumn("SiteAreaOtherAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaOtherAddress)
            Me.columnStructureClass = New Global.System.Data.DataColumn("StructureClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureClass)
            Me.columnStructureClassName = New Global.System.Data.DataColumn("StructureClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureClassName)
            Me.columnStructureHeight = New Global.System.Data.DataColumn("StructureHeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureHeight)
            Me.columnStructureConst1 = New Global.System.Data.DataColumn("StructureConst1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureConst1)
            Me.columnStructureConst2 = New Global.System.Data.DataColumn("StructureConst2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureConst2)
            Me.columnStructureArea1 = New Global.System.Data.DataColumn("StructureArea1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureArea1)
            Me.columnStructureArea2 = New Global.System.Data.DataColumn("StructureArea2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureArea2)
            Me.columnStructureNum1 = New Global.System.Data.DataColumn("StructureNum1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureNum1)
            Me.columnStructureNum2 = New Global.System.Data.DataColumn("StructureNum2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureNum2)
            Me.columnStructureOther = New Global.System.Data.DataColumn("StructureOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureOther)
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
            Me.columnPermission = New Global.System.Data.DataColumn("Permission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermission)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function New_Table14_1Row() As _Table14_1Row
            Return CType(Me.NewRow,_Table14_1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table14_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table14_1Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _Table14_1RowChanged(Me, New _Table14_1RowChangeEvent(CType(e.Row,_Table14_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _Table14_1RowChanging(Me, New _Table14_1RowChangeEvent(CType(e.Row,_Table14_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _Table14_1RowDeleted(Me, New _Table14_1RowChangeEvent(CType(e.Row,_Table14_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Table14_1RowDeleting(Me, New _Table14_1RowChangeEvent(CType(e.Row,_Table14_1Row), e.Action))
        End Sub
        
        Public Sub Remove_Table14_1Row(ByVal row As _Table14_1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table14_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table14_1 As _Table14_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table14_1 = CType(Me.Table,_Table14_1DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.table_Table14_1.IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Table14_1.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property ConstName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstNameColumn) = value
            End Set
        End Property
        
        Public Property ConstRegist() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstRegistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstRegistColumn) = value
            End Set
        End Property
        
        Public Property ConstNum() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstNumColumn) = value
            End Set
        End Property
        
        Public Property ConstOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property ConstMail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstMailColumn) = value
            End Set
        End Property
        
        Public Property ConstAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstAddress1Column) = value
            End Set
        End Property
        
        Public Property ConstAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstAddress2Column) = value
            End Set
        End Property
        
        Public Property ConstTel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.ConstTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.ConstTelColumn) = value
            End Set
        End Property
        
        Public Property SiteAddress11() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SiteAddress11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SiteAddress11Column) = value
            End Set
        End Property
        
        Public Property SiteAddress12() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SiteAddress12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SiteAddress12Column) = value
            End Set
        End Property
        
        Public Property SiteAddress21() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SiteAddress21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SiteAddress21Column) = value
            End Set
        End Property
        
        Public Property SiteAddress22() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SiteAddress22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SiteAddress22Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SiteAreaUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SiteAreaUseColumn) = value
            End Set
        End Property
        
        Public Property SiteAreaOtherAddress() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SiteAreaOtherAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SiteAreaOtherAddressColumn) = value
            End Set
        End Property
        
        Public Property StructureClass() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureClassColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
