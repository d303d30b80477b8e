Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table77DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property ApplicantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantName
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantMail
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantAddress1
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantAddress2
            End Get
        End Property
        
        Friend ReadOnly Property ApplicantTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicantTel
            End Get
        End Property
        
        Friend ReadOnly Property DesignerQuolificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerQuolification
            End Get
        End Property
        
        Friend ReadOnly Property DesignerRegist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerRegist1
            End Get
        End Property
        
        Friend ReadOnly Property DesignerNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerNum1
            End Get
        End Property
        
        Friend ReadOnly Property DesignerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerName
            End Get
        End Property
        
        Friend ReadOnly Property DesignerOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerOffice
            End Get
        End Property
        
        Friend ReadOnly Property DesignerRegist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerRegist2
            End Get
        End Property
        
        Friend ReadOnly Property DesignerNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerNum2
            End Get
        End Property
        
        Friend ReadOnly Property DesignerOfficeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerOfficeName
            End Get
        End Property
        
        Friend ReadOnly Property DesignerMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerMail
            End Get
        End Property
        
        Friend ReadOnly Property DesignerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerAddress1
            End Get
        End Property
        
        Friend ReadOnly Property DesignerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerAddress2
            End Get
        End Property
        
        Friend ReadOnly Property DesignerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignerTel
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
        
        Friend ReadOnly Property SiteAreaUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAreaUse
            End Get
        End Property
        
        Friend ReadOnly Property OtherAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherAddress
            End Get
        End Property
        
        Friend ReadOnly Property StructureClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureClass
            End Get
        End Property
        
        Friend ReadOnly Property StructureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructureName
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
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As Table77Row
            Get
                Return CType(Me.Rows(index),Table77Row)
            End Get
        End Property
        
        Public Overloads Sub AddTable77Row(ByVal row As Table77Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddTable77Row( _
                    ByVal HousingID As Integer,  _
                    ByVal ApplicantKana As String,  _
                    ByVal ApplicantName As String,  _
                    ByVal ApplicantMail As String,  _
                    ByVal ApplicantAddress1 As String,  _
                    ByVal ApplicantAddress2 As String,  _
                    ByVal ApplicantTel As String,  _
                    ByVal DesignerQuolification As String,  _
                    ByVal DesignerRegist1 As String,  _
                    ByVal DesignerNum1 As String,  _
                    ByVal DesignerName As String,  _
                    ByVal DesignerOffice As String,  _
                    ByVal DesignerRegist2 As String,  _
                    ByVal DesignerNum2 As String,  _
                    ByVal DesignerOfficeName As String,  _
                    ByVal DesignerMail As String,  _
                    ByVal DesignerAddress1 As String,  _
                    ByVal DesignerAddress2 As String,  _
                    ByVal DesignerTel As String,  _
                    ByVal Address0101 As String,  _
                    ByVal Address0102 As String,  _
                    ByVal Address0201 As String,  _
                    ByVal Address0202 As String,  _
                    ByVal SiteAreaUse As String,  _
                    ByVal OtherAddress As String,  _
                    ByVal StructureClass As String,  _
                    ByVal StructureName As String,  _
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
                    ByVal Note As String) As Table77Row
            Dim rowTable77Row As Table77Row = CType(Me.NewRow,Table77Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, ApplicantKana, ApplicantName, ApplicantMail, ApplicantAddress1, ApplicantAddress2, ApplicantTel, DesignerQuolification, DesignerRegist1, DesignerNum1, DesignerName, DesignerOffice, DesignerRegist2, DesignerNum2, DesignerOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, DesignerTel, Address0101, Address0102, Address0201, Address0202, SiteAreaUse, OtherAddress, StructureClass, StructureName, StructureHeight, StructureConst1, StructureConst2, StructureArea1, StructureArea2, StructureNum1, StructureNum2, StructureOther, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, Note}
            rowTable77Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable77Row)
            Return rowTable77Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As Table77Row
            Return CType(Me.Rows.Find(New Object() {ID}),Table77Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table77DataTable = CType(MyBase.Clone,Table77DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table77DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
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
            Me.columnAddress0101 = MyBase.Columns("Address0101")
            Me.columnAddress0102 = MyBase.Columns("Address0102")
            Me.columnAddress0201 = MyBase.Columns("Address0201")
            Me.columnAddress0202 = MyBase.Columns("Address0202")
            Me.columnSiteAreaUse = MyBase.Columns("SiteAreaUse")
            Me.columnOtherAddress = MyBase.Columns("OtherAddress")
            Me.columnStructureClass = MyBase.Columns("StructureClass")
            Me.columnStructureName = MyBase.Columns("StructureName")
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
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0202)
            Me.columnSiteAreaUse = New Global.System.Data.DataColumn("SiteAreaUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAreaUse)
            Me.columnOtherAddress = New Global.System.Data.DataColumn("OtherAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAddress)
            Me.columnStructureClass = New Global.System.Data.DataColumn("StructureClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureClass)
            Me.columnStructureName = New Global.System.Data.DataColumn("StructureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureName)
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
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable77Row() As Table77Row
            Return CType(Me.NewRow,Table77Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table77Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table77Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table77RowChanged(Me, New Table77RowChangeEvent(CType(e.Row,Table77Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table77RowChanging(Me, New Table77RowChangeEvent(CType(e.Row,Table77Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table77RowDeleted(Me, New Table77RowChangeEvent(CType(e.Row,Table77Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table77RowDeleting(Me, New Table77RowChangeEvent(CType(e.Row,Table77Row), e.Action))
        End Sub
        
        Public Sub RemoveTable77Row(ByVal row As Table77Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table77Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable77 As Table77DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable77 = CType(Me.Table,Table77DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable77.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable77.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable77.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property ApplicantKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.ApplicantKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.ApplicantKanaColumn) = value
            End Set
        End Property
        
        Public Property ApplicantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.ApplicantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.ApplicantNameColumn) = value
            End Set
        End Property
        
        Public Property ApplicantMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.ApplicantMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.ApplicantMailColumn) = value
            End Set
        End Property
        
        Public Property ApplicantAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.ApplicantAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.ApplicantAddress1Column) = value
            End Set
        End Property
        
        Public Property ApplicantAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.ApplicantAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.ApplicantAddress2Column) = value
            End Set
        End Property
        
        Public Property ApplicantTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.ApplicantTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.ApplicantTelColumn) = value
            End Set
        End Property
        
        Public Property DesignerQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerQuolificationColumn) = value
            End Set
        End Property
        
        Public Property DesignerRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerRegist1Column) = value
            End Set
        End Property
        
        Public Property DesignerNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerNum1Column) = value
            End Set
        End Property
        
        Public Property DesignerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerNameColumn) = value
            End Set
        End Property
        
        Public Property DesignerOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerOfficeColumn) = value
            End Set
        End Property
        
        Public Property DesignerRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerRegist2Column) = value
            End Set
        End Property
        
        Public Property DesignerNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerNum2Column) = value
            End Set
        End Property
        
        Public Property DesignerOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property DesignerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerMailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
