Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table2_2Row
        Inherits Global.System.Data.DataRow
        
        Public Property Super4Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4Address1Column) = value
            End Set
        End Property
        
        Public Property Super4Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4Address2Column) = value
            End Set
        End Property
        
        Public Property Super4Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4TelColumn) = value
            End Set
        End Property
        
        Public Property Super4Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.Super4BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.Super4BooksColumn) = value
            End Set
        End Property
        
        Public Property ConstName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstNameColumn) = value
            End Set
        End Property
        
        Public Property ConstRegist() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstRegistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstRegistColumn) = value
            End Set
        End Property
        
        Public Property ConstNum() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstNumColumn) = value
            End Set
        End Property
        
        Public Property ConstOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property ConstMail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstMailColumn) = value
            End Set
        End Property
        
        Public Property ConstAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstAddress1Column) = value
            End Set
        End Property
        
        Public Property ConstAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstAddress2Column) = value
            End Set
        End Property
        
        Public Property ConstTel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.ConstTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.ConstTelColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_2.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_2.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.table_Table2_2.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3QuolificationNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3QuolificationColumn)
        End Function
        
        Public Sub SetSuper3QuolificationNull()
            Me(Me.table_Table2_2.Super3QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Regist1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3Regist1Column)
        End Function
        
        Public Sub SetSuper3Regist1Null()
            Me(Me.table_Table2_2.Super3Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Num1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3Num1Column)
        End Function
        
        Public Sub SetSuper3Num1Null()
            Me(Me.table_Table2_2.Super3Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3NameNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3NameColumn)
        End Function
        
        Public Sub SetSuper3NameNull()
            Me(Me.table_Table2_2.Super3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3OfficeNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3OfficeColumn)
        End Function
        
        Public Sub SetSuper3OfficeNull()
            Me(Me.table_Table2_2.Super3OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Regist2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3Regist2Column)
        End Function
        
        Public Sub SetSuper3Regist2Null()
            Me(Me.table_Table2_2.Super3Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Num2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3Num2Column)
        End Function
        
        Public Sub SetSuper3Num2Null()
            Me(Me.table_Table2_2.Super3Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3OfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3OfficeNameColumn)
        End Function
        
        Public Sub SetSuper3OfficeNameNull()
            Me(Me.table_Table2_2.Super3OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3MailNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3MailColumn)
        End Function
        
        Public Sub SetSuper3MailNull()
            Me(Me.table_Table2_2.Super3MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Address1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3Address1Column)
        End Function
        
        Public Sub SetSuper3Address1Null()
            Me(Me.table_Table2_2.Super3Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Address2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3Address2Column)
        End Function
        
        Public Sub SetSuper3Address2Null()
            Me(Me.table_Table2_2.Super3Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3TelNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3TelColumn)
        End Function
        
        Public Sub SetSuper3TelNull()
            Me(Me.table_Table2_2.Super3TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3BooksNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super3BooksColumn)
        End Function
        
        Public Sub SetSuper3BooksNull()
            Me(Me.table_Table2_2.Super3BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4QuolificationNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4QuolificationColumn)
        End Function
        
        Public Sub SetSuper4QuolificationNull()
            Me(Me.table_Table2_2.Super4QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Regist1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4Regist1Column)
        End Function
        
        Public Sub SetSuper4Regist1Null()
            Me(Me.table_Table2_2.Super4Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Num1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4Num1Column)
        End Function
        
        Public Sub SetSuper4Num1Null()
            Me(Me.table_Table2_2.Super4Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4NameNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4NameColumn)
        End Function
        
        Public Sub SetSuper4NameNull()
            Me(Me.table_Table2_2.Super4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4OfficeNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4OfficeColumn)
        End Function
        
        Public Sub SetSuper4OfficeNull()
            Me(Me.table_Table2_2.Super4OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Regist2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4Regist2Column)
        End Function
        
        Public Sub SetSuper4Regist2Null()
            Me(Me.table_Table2_2.Super4Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Num2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4Num2Column)
        End Function
        
        Public Sub SetSuper4Num2Null()
            Me(Me.table_Table2_2.Super4Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4OfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4OfficeNameColumn)
        End Function
        
        Public Sub SetSuper4OfficeNameNull()
            Me(Me.table_Table2_2.Super4OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4MailNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4MailColumn)
        End Function
        
        Public Sub SetSuper4MailNull()
            Me(Me.table_Table2_2.Super4MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Address1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4Address1Column)
        End Function
        
        Public Sub SetSuper4Address1Null()
            Me(Me.table_Table2_2.Super4Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Address2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4Address2Column)
        End Function
        
        Public Sub SetSuper4Address2Null()
            Me(Me.table_Table2_2.Super4Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4TelNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4TelColumn)
        End Function
        
        Public Sub SetSuper4TelNull()
            Me(Me.table_Table2_2.Super4TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4BooksNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.Super4BooksColumn)
        End Function
        
        Public Sub SetSuper4BooksNull()
            Me(Me.table_Table2_2.Super4BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNameNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstNameColumn)
        End Function
        
        Public Sub SetConstNameNull()
            Me(Me.table_Table2_2.ConstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstRegistNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstRegistColumn)
        End Function
        
        Public Sub SetConstRegistNull()
            Me(Me.table_Table2_2.ConstRegistColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNumNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstNumColumn)
        End Function
        
        Public Sub SetConstNumNull()
            Me(Me.table_Table2_2.ConstNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstOfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstOfficeNameColumn)
        End Function
        
        Public Sub SetConstOfficeNameNull()
            Me(Me.table_Table2_2.ConstOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstMailNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstMailColumn)
        End Function
        
        Public Sub SetConstMailNull()
            Me(Me.table_Table2_2.ConstMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress1Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstAddress1Column)
        End Function
        
        Public Sub SetConstAddress1Null()
            Me(Me.table_Table2_2.ConstAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress2Null() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstAddress2Column)
        End Function
        
        Public Sub SetConstAddress2Null()
            Me(Me.table_Table2_2.ConstAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstTelNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.ConstTelColumn)
        End Function
        
        Public Sub SetConstTelNull()
            Me(Me.table_Table2_2.ConstTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.table_Table2_2.NoteColumn)
        End Function
        
        Public Sub SetNoteNull()
            Me(Me.table_Table2_2.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _Table2_2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table2_2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table2_2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table2_2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class Table81DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnNotificationName As Global.System.Data.DataColumn
        
        Private columnNotificationName2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Table81")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive<>table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString()<>table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace<>table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property HousingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property
        
        Friend ReadOnly Property DirectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirector
            End Get
        End Property
        
        Friend ReadOnly Property PassesYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassesYear
            End Get
        End Property
        
        Friend ReadOnly Property PassesMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassesMonth
            End Get
        End Property
        
        Friend ReadOnly Property PassesDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassesDay
            End Get
        End Property
        
        Friend ReadOnly Property NotificationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificationName
            End Get
        End Property
        
        Friend ReadOnly Property NotificationName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificationName2
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table81Row
            Get
                Return CType(Me.Rows(index),Table81Row)
            End Get
        End Property
        
        Public Event Table81RowChanged As Table81RowChangeEventHandler
        
        Public Event Table81RowChanging As Table81RowChangeEventHandler
        
        Public Event Table81RowDeleted As Table81RowChangeEventHandler
        
        Public Event Table81RowDeleting As Table81RowChangeEventHandler
        
        Public Overloads Sub AddTable81Row(ByVal row As Table81Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddTable81Row(ByVal HousingID As Integer, ByVal Director As String, ByVal PassesYear As String, ByVal PassesMonth As String, ByVal PassesDay As String, ByVal NotificationName As String, ByVal NotificationName2 As String) As Table81Row
            Dim rowTable81Row As Table81Row = CType(Me.NewRow,Table81Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, HousingID, Director, PassesYear, PassesMonth, PassesDay, NotificationName, NotificationName2}
            rowTable81Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable81Row)
            Return rowTable81Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As Table81Row
            Return CType(Me.Rows.Find(New Object() {ID}),Table81Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table81DataTable = CType(MyBase.Clone,Table81DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table81DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnNotificationName = MyBase.Columns("NotificationName")
            Me.columnNotificationName2 = MyBase.Columns("NotificationName2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New Global.System.Data.DataColumn("PassesYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New Global.System.Data.DataColumn("PassesMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New Global.System.Data.DataColumn("PassesDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnNotificationName = New Global.System.Data.DataColumn("NotificationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationName)
            Me.columnNotificationName2 = New Global.System.Data.DataColumn("NotificationName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationName2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTable81Row() As Table81Row
            Return CType(Me.NewRow,Table81Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table81Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table81Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table81RowChanged(Me, New Table81RowChangeEvent(CType(e.Row,Table81Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table81RowChanging(Me, New Table81RowChangeEvent(CType(e.Row,Table81Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table81RowDeleted(Me, New Table81RowChangeEvent(CType(e.Row,Table81Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table81RowDeleting(Me, New Table81RowChangeEvent(CType(e.Row,Table81Row), e.Action))
        End Sub
        
        Public Sub RemoveTable81Row(ByVal row As Table81Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class Table81Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable81 As Table81DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable81 = CType(Me.Table,Table81DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable81.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable81.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
