Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table67_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property InstallationAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationAddress2
            End Get
        End Property
        
        Friend ReadOnly Property InstallationKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationKana
            End Get
        End Property
        
        Friend ReadOnly Property InstallationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationName
            End Get
        End Property
        
        Friend ReadOnly Property InstallationUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationUse
            End Get
        End Property
        
        Friend ReadOnly Property EquipmentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentNote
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
        
        Friend ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Table67_1Row
            Get
                Return CType(Me.Rows(index),_Table67_1Row)
            End Get
        End Property
        
        Public Overloads Sub Add_Table67_1Row(ByVal row As _Table67_1Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function Add_Table67_1Row( _
                    ByVal HousingID As Integer,  _
                    ByVal ConstName As String,  _
                    ByVal ConstRegist As String,  _
                    ByVal ConstNum As String,  _
                    ByVal ConstOfficeName As String,  _
                    ByVal ConstMail As String,  _
                    ByVal ConstAddress1 As String,  _
                    ByVal ConstAddress2 As String,  _
                    ByVal ConstTel As String,  _
                    ByVal InstallationAddress1 As String,  _
                    ByVal InstallationAddress2 As String,  _
                    ByVal InstallationKana As String,  _
                    ByVal InstallationName As String,  _
                    ByVal InstallationUse As String,  _
                    ByVal EquipmentNote As String,  _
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
                    ByVal Note As String) As _Table67_1Row
            Dim row As _Table67_1Row = CType(Me.NewRow,_Table67_1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, InstallationAddress1, InstallationAddress2, InstallationKana, InstallationName, InstallationUse, EquipmentNote, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecDate02Name, Note}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As _Table67_1Row
            Return CType(Me.Rows.Find(New Object() {ID}),_Table67_1Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Table67_1DataTable = CType(MyBase.Clone,_Table67_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Table67_1DataTable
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
            Me.columnInstallationAddress1 = MyBase.Columns("InstallationAddress1")
            Me.columnInstallationAddress2 = MyBase.Columns("InstallationAddress2")
            Me.columnInstallationKana = MyBase.Columns("InstallationKana")
            Me.columnInstallationName = MyBase.Columns("InstallationName")
            Me.columnInstallationUse = MyBase.Columns("InstallationUse")
            Me.columnEquipmentNote = MyBase.Columns("EquipmentNote")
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
            Me.columnNote = MyBase.Columns("Note")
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
            Me.columnInstallationAddress1 = New Global.System.Data.DataColumn("InstallationAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationAddress1)
            Me.columnInstallationAddress2 = New Global.System.Data.DataColumn("InstallationAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationAddress2)
            Me.columnInstallationKana = New Global.System.Data.DataColumn("InstallationKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationKana)
            Me.columnInstallationName = New Global.System.Data.DataColumn("InstallationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationName)
            Me.columnInstallationUse = New Global.System.Data.DataColumn("InstallationUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationUse)
            Me.columnEquipmentNote = New Global.System.Data.DataColumn("EquipmentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentNote)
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
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function New_Table67_1Row() As _Table67_1Row
            Return CType(Me.NewRow,_Table67_1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Table67_1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Table67_1Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _Table67_1RowChanged(Me, New _Table67_1RowChangeEvent(CType(e.Row,_Table67_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _Table67_1RowChanging(Me, New _Table67_1RowChangeEvent(CType(e.Row,_Table67_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _Table67_1RowDeleted(Me, New _Table67_1RowChangeEvent(CType(e.Row,_Table67_1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Table67_1RowDeleting(Me, New _Table67_1RowChangeEvent(CType(e.Row,_Table67_1Row), e.Action))
        End Sub
        
        Public Sub Remove_Table67_1Row(ByVal row As _Table67_1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table67_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table67_1 As _Table67_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table67_1 = CType(Me.Table,_Table67_1DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.table_Table67_1.IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Table67_1.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property ConstName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstNameColumn) = value
            End Set
        End Property
        
        Public Property ConstRegist() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstRegistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstRegistColumn) = value
            End Set
        End Property
        
        Public Property ConstNum() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstNumColumn) = value
            End Set
        End Property
        
        Public Property ConstOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property ConstMail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstMailColumn) = value
            End Set
        End Property
        
        Public Property ConstAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstAddress1Column) = value
            End Set
        End Property
        
        Public Property ConstAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstAddress2Column) = value
            End Set
        End Property
        
        Public Property ConstTel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.ConstTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.ConstTelColumn) = value
            End Set
        End Property
        
        Public Property InstallationAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.InstallationAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.InstallationAddress1Column) = value
            End Set
        End Property
        
        Public Property InstallationAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.InstallationAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.InstallationAddress2Column) = value
            End Set
        End Property
        
        Public Property InstallationKana() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.InstallationKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.InstallationKanaColumn) = value
            End Set
        End Property
        
        Public Property InstallationName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.InstallationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.InstallationNameColumn) = value
            End Set
        End Property
        
        Public Property InstallationUse() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.InstallationUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.InstallationUseColumn) = value
            End Set
        End Property
        
        Public Property EquipmentNote() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.EquipmentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.EquipmentNoteColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.SpecDate01NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.SpecDate01NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table67_1.SpecDate01YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table67_1.SpecDate01YearColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
