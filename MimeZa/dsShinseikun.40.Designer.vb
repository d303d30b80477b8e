Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table56DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Function AddTable56Row( _
                    ByVal HousingID As Integer,  _
                    ByVal _Item As Short,  _
                    ByVal OwnerKana As String,  _
                    ByVal OwnerName As String,  _
                    ByVal OwnerMail As String,  _
                    ByVal OwnerAddress1 As String,  _
                    ByVal OwnerAddress2 As String,  _
                    ByVal OwnerTel As String,  _
                    ByVal RepreQuolification As String,  _
                    ByVal RepreRegist1 As String,  _
                    ByVal RepreNum1 As String,  _
                    ByVal RepreName As String,  _
                    ByVal RepreOffice As String,  _
                    ByVal RepreRegist2 As String,  _
                    ByVal RepreNum2 As String,  _
                    ByVal RepreOfficeName As String,  _
                    ByVal RepreMail As String,  _
                    ByVal RepreAddress1 As String,  _
                    ByVal RepreAddress2 As String,  _
                    ByVal RepreTel As String,  _
                    ByVal BondNumber As String,  _
                    ByVal BondDateYear As String,  _
                    ByVal BondDateMonth As String,  _
                    ByVal BondDateDay As String,  _
                    ByVal BonderName As String,  _
                    ByVal Address0101 As String,  _
                    ByVal Address0102 As String,  _
                    ByVal Address0201 As String,  _
                    ByVal Address0202 As String,  _
                    ByVal InstallationAddress1 As String,  _
                    ByVal InstallationAddress2 As String,  _
                    ByVal InstallationKana As String,  _
                    ByVal InstallationName As String,  _
                    ByVal Use As String,  _
                    ByVal UsePeriodYear1 As String,  _
                    ByVal UsePeriodmonth1 As String,  _
                    ByVal UsePeriodDay1 As String,  _
                    ByVal UsePeriodYear2 As String,  _
                    ByVal UsePeriodmonth2 As String,  _
                    ByVal UsePeriodDay2 As String,  _
                    ByVal Reason As String,  _
                    ByVal Note As String) As Table56Row
            Dim rowTable56Row As Table56Row = CType(Me.NewRow,Table56Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, _Item, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, BondNumber, BondDateYear, BondDateMonth, BondDateDay, BonderName, Address0101, Address0102, Address0201, Address0202, InstallationAddress1, InstallationAddress2, InstallationKana, InstallationName, Use, UsePeriodYear1, UsePeriodmonth1, UsePeriodDay1, UsePeriodYear2, UsePeriodmonth2, UsePeriodDay2, Reason, Note}
            rowTable56Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable56Row)
            Return rowTable56Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As Table56Row
            Return CType(Me.Rows.Find(New Object() {ID}),Table56Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table56DataTable = CType(MyBase.Clone,Table56DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table56DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnHousingID = Me.Columns("HousingID")
            Me.column_Item = Me.Columns("Item")
            Me.columnOwnerKana = Me.Columns("OwnerKana")
            Me.columnOwnerName = Me.Columns("OwnerName")
            Me.columnOwnerMail = Me.Columns("OwnerMail")
            Me.columnOwnerAddress1 = Me.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = Me.Columns("OwnerAddress2")
            Me.columnOwnerTel = Me.Columns("OwnerTel")
            Me.columnRepreQuolification = Me.Columns("RepreQuolification")
            Me.columnRepreRegist1 = Me.Columns("RepreRegist1")
            Me.columnRepreNum1 = Me.Columns("RepreNum1")
            Me.columnRepreName = Me.Columns("RepreName")
            Me.columnRepreOffice = Me.Columns("RepreOffice")
            Me.columnRepreRegist2 = Me.Columns("RepreRegist2")
            Me.columnRepreNum2 = Me.Columns("RepreNum2")
            Me.columnRepreOfficeName = Me.Columns("RepreOfficeName")
            Me.columnRepreMail = Me.Columns("RepreMail")
            Me.columnRepreAddress1 = Me.Columns("RepreAddress1")
            Me.columnRepreAddress2 = Me.Columns("RepreAddress2")
            Me.columnRepreTel = Me.Columns("RepreTel")
            Me.columnBondNumber = Me.Columns("BondNumber")
            Me.columnBondDateYear = Me.Columns("BondDateYear")
            Me.columnBondDateMonth = Me.Columns("BondDateMonth")
            Me.columnBondDateDay = Me.Columns("BondDateDay")
            Me.columnBonderName = Me.Columns("BonderName")
            Me.columnAddress0101 = Me.Columns("Address0101")
            Me.columnAddress0102 = Me.Columns("Address0102")
            Me.columnAddress0201 = Me.Columns("Address0201")
            Me.columnAddress0202 = Me.Columns("Address0202")
            Me.columnInstallationAddress1 = Me.Columns("InstallationAddress1")
            Me.columnInstallationAddress2 = Me.Columns("InstallationAddress2")
            Me.columnInstallationKana = Me.Columns("InstallationKana")
            Me.columnInstallationName = Me.Columns("InstallationName")
            Me.columnUse = Me.Columns("Use")
            Me.columnUsePeriodYear1 = Me.Columns("UsePeriodYear1")
            Me.columnUsePeriodmonth1 = Me.Columns("UsePeriodmonth1")
            Me.columnUsePeriodDay1 = Me.Columns("UsePeriodDay1")
            Me.columnUsePeriodYear2 = Me.Columns("UsePeriodYear2")
            Me.columnUsePeriodmonth2 = Me.Columns("UsePeriodmonth2")
            Me.columnUsePeriodDay2 = Me.Columns("UsePeriodDay2")
            Me.columnReason = Me.Columns("Reason")
            Me.columnNote = Me.Columns("Note")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHousingID)
            Me.column_Item = New Global.System.Data.DataColumn("Item", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column_Item)
            Me.columnOwnerKana = New Global.System.Data.DataColumn("OwnerKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerKana)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerMail = New Global.System.Data.DataColumn("OwnerMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerMail)
            Me.columnOwnerAddress1 = New Global.System.Data.DataColumn("OwnerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New Global.System.Data.DataColumn("OwnerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerTel = New Global.System.Data.DataColumn("OwnerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOwnerTel)
            Me.columnRepreQuolification = New Global.System.Data.DataColumn("RepreQuolification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreQuolification)
            Me.columnRepreRegist1 = New Global.System.Data.DataColumn("RepreRegist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreRegist1)
            Me.columnRepreNum1 = New Global.System.Data.DataColumn("RepreNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreNum1)
            Me.columnRepreName = New Global.System.Data.DataColumn("RepreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreName)
            Me.columnRepreOffice = New Global.System.Data.DataColumn("RepreOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreOffice)
            Me.columnRepreRegist2 = New Global.System.Data.DataColumn("RepreRegist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreRegist2)
            Me.columnRepreNum2 = New Global.System.Data.DataColumn("RepreNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreNum2)
            Me.columnRepreOfficeName = New Global.System.Data.DataColumn("RepreOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreOfficeName)
            Me.columnRepreMail = New Global.System.Data.DataColumn("RepreMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreMail)
            Me.columnRepreAddress1 = New Global.System.Data.DataColumn("RepreAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreAddress1)
            Me.columnRepreAddress2 = New Global.System.Data.DataColumn("RepreAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreAddress2)
            Me.columnRepreTel = New Global.System.Data.DataColumn("RepreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRepreTel)
            Me.columnBondNumber = New Global.System.Data.DataColumn("BondNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBondNumber)
            Me.columnBondDateYear = New Global.System.Data.DataColumn("BondDateYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBondDateYear)
            Me.columnBondDateMonth = New Global.System.Data.DataColumn("BondDateMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBondDateMonth)
            Me.columnBondDateDay = New Global.System.Data.DataColumn("BondDateDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBondDateDay)
            Me.columnBonderName = New Global.System.Data.DataColumn("BonderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBonderName)
            Me.columnAddress0101 = New Global.System.Data.DataColumn("Address0101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAddress0101)
            Me.columnAddress0102 = New Global.System.Data.DataColumn("Address0102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAddress0102)
            Me.columnAddress0201 = New Global.System.Data.DataColumn("Address0201", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAddress0201)
            Me.columnAddress0202 = New Global.System.Data.DataColumn("Address0202", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAddress0202)
            Me.columnInstallationAddress1 = New Global.System.Data.DataColumn("InstallationAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInstallationAddress1)
            Me.columnInstallationAddress2 = New Global.System.Data.DataColumn("InstallationAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInstallationAddress2)
            Me.columnInstallationKana = New Global.System.Data.DataColumn("InstallationKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInstallationKana)
            Me.columnInstallationName = New Global.System.Data.DataColumn("InstallationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInstallationName)
            Me.columnUse = New Global.System.Data.DataColumn("Use", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUse)
            Me.columnUsePeriodYear1 = New Global.System.Data.DataColumn("UsePeriodYear1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsePeriodYear1)
            Me.columnUsePeriodmonth1 = New Global.System.Data.DataColumn("UsePeriodmonth1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsePeriodmonth1)
            Me.columnUsePeriodDay1 = New Global.System.Data.DataColumn("UsePeriodDay1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsePeriodDay1)
            Me.columnUsePeriodYear2 = New Global.System.Data.DataColumn("UsePeriodYear2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsePeriodYear2)
            Me.columnUsePeriodmonth2 = New Global.System.Data.DataColumn("UsePeriodmonth2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsePeriodmonth2)
            Me.columnUsePeriodDay2 = New Global.System.Data.DataColumn("UsePeriodDay2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsePeriodDay2)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnReason)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable56Row() As Table56Row
            Return CType(Me.NewRow,Table56Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table56Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table56Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table56RowChanged(Me, New Table56RowChangeEvent(CType(e.Row,Table56Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table56RowChanging(Me, New Table56RowChangeEvent(CType(e.Row,Table56Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table56RowDeleted(Me, New Table56RowChangeEvent(CType(e.Row,Table56Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table56RowDeleting(Me, New Table56RowChangeEvent(CType(e.Row,Table56Row), e.Action))
        End Sub
        
        Public Sub RemoveTable56Row(ByVal row As Table56Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table56Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable56 As Table56DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable56 = CType(Me.Table,Table56DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable56.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable56.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable56.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property _Item() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable56._ItemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56._ItemColumn) = value
            End Set
        End Property
        
        Public Property OwnerKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.OwnerKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.OwnerKanaColumn) = value
            End Set
        End Property
        
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.OwnerNameColumn) = value
            End Set
        End Property
        
        Public Property OwnerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.OwnerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.OwnerMailColumn) = value
            End Set
        End Property
        
        Public Property OwnerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.OwnerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.OwnerAddress1Column) = value
            End Set
        End Property
        
        Public Property OwnerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.OwnerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.OwnerAddress2Column) = value
            End Set
        End Property
        
        Public Property OwnerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.OwnerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.OwnerTelColumn) = value
            End Set
        End Property
        
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreQuolificationColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreNum1Column) = value
            End Set
        End Property
        
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreNameColumn) = value
            End Set
        End Property
        
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreRegist2Column) = value
            End Set
        End Property
        
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreMailColumn) = value
            End Set
        End Property
        
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreAddress1Column) = value
            End Set
        End Property
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreAddress2Column) = value
            End Set
        End Property
        
        Public Property RepreTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.RepreTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.RepreTelColumn) = value
            End Set
        End Property
        
        Public Property BondNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.BondNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.BondNumberColumn) = value
            End Set
        End Property
        
        Public Property BondDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.BondDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.BondDateYearColumn) = value
            End Set
        End Property
        
        Public Property BondDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.BondDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.BondDateMonthColumn) = value
            End Set
        End Property
        
        Public Property BondDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.BondDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.BondDateDayColumn) = value
            End Set
        End Property
        
        Public Property BonderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable56.BonderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable56.BonderNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
