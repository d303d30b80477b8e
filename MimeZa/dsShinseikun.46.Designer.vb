Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table62DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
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
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress0102)
            Me.columnInstallationKana = New Global.System.Data.DataColumn("InstallationKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationKana)
            Me.columnInstallationName = New Global.System.Data.DataColumn("InstallationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationName)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnUse = New Global.System.Data.DataColumn("Use", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUse)
            Me.columnBuildingStructure1 = New Global.System.Data.DataColumn("BuildingStructure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure1)
            Me.columnBuildingStructure2 = New Global.System.Data.DataColumn("BuildingStructure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStructure2)
            Me.columnBuildingLayer1 = New Global.System.Data.DataColumn("BuildingLayer1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer1)
            Me.columnBuildingLayer2 = New Global.System.Data.DataColumn("BuildingLayer2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLayer2)
            Me.columnSiteArea = New Global.System.Data.DataColumn("SiteArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteArea)
            Me.columnConstAreaArea = New Global.System.Data.DataColumn("ConstAreaArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstAreaArea)
            Me.columnTotalArea = New Global.System.Data.DataColumn("TotalArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalArea)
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
            Me.columnTemporaryUseNum = New Global.System.Data.DataColumn("TemporaryUseNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporaryUseNum)
            Me.columnTemporaryUseYear = New Global.System.Data.DataColumn("TemporaryUseYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporaryUseYear)
            Me.columnTemporaryUseMonth = New Global.System.Data.DataColumn("TemporaryUseMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporaryUseMonth)
            Me.columnTemporaryUseDay = New Global.System.Data.DataColumn("TemporaryUseDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporaryUseDay)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable62Row() As Table62Row
            Return CType(Me.NewRow,Table62Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table62Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table62Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table62RowChanged(Me, New Table62RowChangeEvent(CType(e.Row,Table62Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table62RowChanging(Me, New Table62RowChangeEvent(CType(e.Row,Table62Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table62RowDeleted(Me, New Table62RowChangeEvent(CType(e.Row,Table62Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table62RowDeleting(Me, New Table62RowChangeEvent(CType(e.Row,Table62Row), e.Action))
        End Sub
        
        Public Sub RemoveTable62Row(ByVal row As Table62Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class Table62Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable62 As Table62DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable62 = CType(Me.Table,Table62DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable62.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable62.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable62.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property OwnerKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.OwnerKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.OwnerKanaColumn) = value
            End Set
        End Property
        
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.OwnerNameColumn) = value
            End Set
        End Property
        
        Public Property OwnerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.OwnerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.OwnerMailColumn) = value
            End Set
        End Property
        
        Public Property OwnerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.OwnerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.OwnerAddress1Column) = value
            End Set
        End Property
        
        Public Property OwnerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.OwnerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.OwnerAddress2Column) = value
            End Set
        End Property
        
        Public Property OwnerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.OwnerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.OwnerTelColumn) = value
            End Set
        End Property
        
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreQuolificationColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreNum1Column) = value
            End Set
        End Property
        
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreNameColumn) = value
            End Set
        End Property
        
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreRegist2Column) = value
            End Set
        End Property
        
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreMailColumn) = value
            End Set
        End Property
        
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreAddress1Column) = value
            End Set
        End Property
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreAddress2Column) = value
            End Set
        End Property
        
        Public Property RepreTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.RepreTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.RepreTelColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.Address0102Column) = value
            End Set
        End Property
        
        Public Property InstallationKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.InstallationKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.InstallationKanaColumn) = value
            End Set
        End Property
        
        Public Property InstallationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.InstallationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.InstallationNameColumn) = value
            End Set
        End Property
        
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.AreaColumn) = value
            End Set
        End Property
        
        Public Property Use() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UseColumn) = value
            End Set
        End Property
        
        Public Property BuildingStructure1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BuildingStructure1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BuildingStructure1Column) = value
            End Set
        End Property
        
        Public Property BuildingStructure2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BuildingStructure2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BuildingStructure2Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BuildingLayer1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BuildingLayer1Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BuildingLayer2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BuildingLayer2Column) = value
            End Set
        End Property
        
        Public Property SiteArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable62.SiteAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.SiteAreaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
