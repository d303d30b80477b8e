' Typed ADO.NET data classes for the dsShinseikun dataset: DBNull helpers for Table75 rows, the
' complete table, row and event-argument types for Table76, and the column fields, constructors
' and events of Table77. Each table's InitClass builds its columns and keeps them in private
' fields. Each row caches its owning table and reads and writes through the table's Friend column
' accessors. NewRow reaches NewRowFromBuilder, so every row a table creates is its typed row
' class. The OnRow overrides wrap the base DataTable events into typed events, and Clone must run
' InitVars so the clone's column fields point at its own columns.
Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits System.Data.DataSet

    Partial Public Class Table75Row
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Returns True when the ConstArea1 cell holds DBNull, whether it was never given a value
        ''' or was cleared with SetConstArea1Null. Every IsXxxNull and SetXxxNull pair below works
        ''' the same way for its own column.
        ''' </summary>
        Public Function IsConstArea1Null() As Boolean
            Return Me.IsNull(Me.tableTable75.ConstArea1Column)
        End Function

        Public Sub SetConstArea1Null()
            ' Writes DBNull through the row indexer, so the table raises its column and row change
            ' events just as it would for an ordinary value.
            Me(Me.tableTable75.ConstArea1Column) = System.Convert.DBNull
        End Sub

        Public Function IsConstArea2Null() As Boolean
            Return Me.IsNull(Me.tableTable75.ConstArea2Column)
        End Function

        Public Sub SetConstArea2Null()
            Me(Me.tableTable75.ConstArea2Column) = System.Convert.DBNull
        End Sub

        Public Function IsConstAreaRatioNull() As Boolean
            Return Me.IsNull(Me.tableTable75.ConstAreaRatioColumn)
        End Function

        Public Sub SetConstAreaRatioNull()
            Me(Me.tableTable75.ConstAreaRatioColumn) = System.Convert.DBNull
        End Sub

        Public Function IsTotalArea1Null() As Boolean
            Return Me.IsNull(Me.tableTable75.TotalArea1Column)
        End Function

        Public Sub SetTotalArea1Null()
            Me(Me.tableTable75.TotalArea1Column) = System.Convert.DBNull
        End Sub

        Public Function IsTotalArea2Null() As Boolean
            Return Me.IsNull(Me.tableTable75.TotalArea2Column)
        End Function

        Public Sub SetTotalArea2Null()
            Me(Me.tableTable75.TotalArea2Column) = System.Convert.DBNull
        End Sub

        Public Function IsTotalAreaCapacityNull() As Boolean
            Return Me.IsNull(Me.tableTable75.TotalAreaCapacityColumn)
        End Function

        Public Sub SetTotalAreaCapacityNull()
            Me(Me.tableTable75.TotalAreaCapacityColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ContiDateYear, ContiDateMonth and ContiDateDay are separate columns, so each part of
        ''' that date can be null on its own and must be checked separately.
        ''' </summary>
        Public Function IsContiDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable75.ContiDateYearColumn)
        End Function

        Public Sub SetContiDateYearNull()
            Me(Me.tableTable75.ContiDateYearColumn) = System.Convert.DBNull
        End Sub

        Public Function IsContiDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable75.ContiDateMonthColumn)
        End Function

        Public Sub SetContiDateMonthNull()
            Me(Me.tableTable75.ContiDateMonthColumn) = System.Convert.DBNull
        End Sub

        Public Function IsContiDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable75.ContiDateDayColumn)
        End Function

        Public Sub SetContiDateDayNull()
            Me(Me.tableTable75.ContiDateDayColumn) = System.Convert.DBNull
        End Sub

        Public Function IsReasonNull() As Boolean
            Return Me.IsNull(Me.tableTable75.ReasonColumn)
        End Function

        Public Sub SetReasonNull()
            Me(Me.tableTable75.ReasonColumn) = System.Convert.DBNull
        End Sub

        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTable75.NoteColumn)
        End Function

        Public Sub SetNoteNull()
            Me(Me.tableTable75.NoteColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class Table75RowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Set only by the constructor and exposed read-only, so a handler cannot swap the row it
        ''' was given.
        ''' </summary>
        Private eventRow As Table75Row
        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed, with no null check. The OnRow overrides
        ''' pass the row and the DataRowAction taken from the underlying DataRowChangeEventArgs.
        ''' </summary>
        Public Sub New(ByVal row As Table75Row, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Table75Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class Table76DataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Filled by InitClass for a table built with the parameterless constructor, and by
        ''' InitVars for a clone. It stays Nothing after the DataTable-copying constructor until
        ''' InitVars runs, because that constructor creates no columns.
        ''' </summary>
        Private columnID As DataColumn

        Private columnHousingID As DataColumn

        Private columnLaw10 As DataColumn

        Private columnLaw20 As DataColumn

        Private columnLaw21 As DataColumn

        Private columnDirector As DataColumn

        Private columnPassesYear As DataColumn

        Private columnPassesMonth As DataColumn

        Private columnPassesDay As DataColumn

        Private columnApplicant As DataColumn

        Private columnApplicant2 As DataColumn

        ''' <summary>
        ''' Names the table "Table76" and builds its schema at once, so the column fields are ready
        ''' before any row is created.
        ''' </summary>
        Friend Sub New()
            MyBase.New("Table76")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings only, not columns or rows. It reads table.DataSet, so the
        ''' source table must belong to a DataSet or the first comparison fails with a
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' A setting is copied only where the source table overrides its DataSet. For example,
            ' a case-sensitive table in a case-insensitive DataSet gets CaseSensitive = True here;
            ' if both match, this table keeps following its own DataSet.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so only a table whose culture
            ' name differs from its DataSet's gets an explicit Locale.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression have no DataSet-level counterpart, so
            ' they are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Hidden from designer property grids. The count includes rows marked Deleted, because the
        ''' Rows collection keeps them until AcceptChanges.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors that let Table76Row reach the cached column objects without looking
        ''' them up by name on every read or write.
        ''' </summary>
        Friend ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Friend ReadOnly Property HousingIDColumn() As DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property

        Friend ReadOnly Property Law10Column() As DataColumn
            Get
                Return Me.columnLaw10
            End Get
        End Property

        Friend ReadOnly Property Law20Column() As DataColumn
            Get
                Return Me.columnLaw20
            End Get
        End Property

        Friend ReadOnly Property Law21Column() As DataColumn
            Get
                Return Me.columnLaw21
            End Get
        End Property

        Friend ReadOnly Property DirectorColumn() As DataColumn
            Get
                Return Me.columnDirector
            End Get
        End Property

        Friend ReadOnly Property PassesYearColumn() As DataColumn
            Get
                Return Me.columnPassesYear
            End Get
        End Property

        Friend ReadOnly Property PassesMonthColumn() As DataColumn
            Get
                Return Me.columnPassesMonth
            End Get
        End Property

        Friend ReadOnly Property PassesDayColumn() As DataColumn
            Get
                Return Me.columnPassesDay
            End Get
        End Property

        Friend ReadOnly Property ApplicantColumn() As DataColumn
            Get
                Return Me.columnApplicant
            End Get
        End Property

        Friend ReadOnly Property Applicant2Column() As DataColumn
            Get
                Return Me.columnApplicant2
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position to Table76Row. The cast always succeeds because
        ''' NewRowFromBuilder creates only Table76Row instances. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Table76Row
            Get
                Return CType(Me.Rows(index), Table76Row)
            End Get
        End Property

        ''' <summary>
        ''' Raised only from the OnRowChanged, OnRowDeleted, OnRowDeleting and OnRowChanging
        ''' overrides below, each time with a Table76RowChangeEvent that wraps the row and action.
        ''' </summary>
        Public Event Table76RowChanged As Table76RowChangeEventHandler

        Public Event Table76RowDeleted As Table76RowChangeEventHandler

        Public Event Table76RowDeleting As Table76RowChangeEventHandler

        Public Event Table76RowChanging As Table76RowChangeEventHandler

        ''' <summary>
        ''' The row must be detached and created by this table, for example with NewTable76Row.
        ''' Adding a row that already belongs to a table, or one whose ID duplicates an existing
        ''' row, throws.
        ''' </summary>
        Public Overloads Sub AddTable76Row(ByVal row As Table76Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTable76Row(ByVal HousingID As Integer, ByVal Law10 As String, ByVal Law20 As String, ByVal Law21 As String, ByVal Director As String, ByVal PassesYear As String, ByVal PassesMonth As String, ByVal PassesDay As String, ByVal Applicant As String, ByVal Applicant2 As String) As Table76Row
            Dim rowTable76Row As Table76Row = CType(Me.NewRow, Table76Row)
            ' Values must follow the column order set in InitClass. Nothing in the first slot
            ' leaves ID to AutoIncrement: with the default seed 0 and step 1, the first row added
            ' gets ID 0 and the second gets ID 1.
            rowTable76Row.ItemArray = New Object() {Nothing, HousingID, Law10, Law20, Law21, Director, PassesYear, PassesMonth, PassesDay, Applicant, Applicant2}
            Me.Rows.Add(rowTable76Row)
            Return rowTable76Row
        End Function

        Public Function FindByID(ByVal ID As Integer) As Table76Row
            ' Searches on the primary key that Constraint1 sets up in InitClass, and returns
            ' Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}), Table76Row)
        End Function

        ''' <summary>
        ''' Enumerates Rows as plain objects, so a For Each loop over the table must cast each item
        ''' to Table76Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema
            ' into it. InitVars then rebinds the column fields by name, so the clone's typed
            ' accessors use its own columns instead of stale references.
            Dim cln As Table76DataTable = CType(MyBase.Clone, Table76DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base DataTable when it needs a new empty instance, as in Clone. It returns
        ''' the typed class so that the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New Table76DataTable()
        End Function

        ''' <summary>
        ''' Rebinds each field by column name. A name missing from Columns leaves that field
        ''' Nothing, and any typed accessor using it then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnHousingID = MyBase.Columns("HousingID")
            Me.columnLaw10 = MyBase.Columns("Law10")
            Me.columnLaw20 = MyBase.Columns("Law20")
            Me.columnLaw21 = MyBase.Columns("Law21")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnPassesYear = MyBase.Columns("PassesYear")
            Me.columnPassesMonth = MyBase.Columns("PassesMonth")
            Me.columnPassesDay = MyBase.Columns("PassesDay")
            Me.columnApplicant = MyBase.Columns("Applicant")
            Me.columnApplicant2 = MyBase.Columns("Applicant2")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls fixes ItemArray positions, so AddTable76Row's array
        ''' must change together with any reordering here.
        ''' </summary>
        Private Sub InitClass()
            ' DataColumn with no expression, written as an XML element when the dataset is
            ' serialized.
            Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnHousingID = New DataColumn("HousingID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            Me.columnLaw10 = New DataColumn("Law10", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw10)
            Me.columnLaw20 = New DataColumn("Law20", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw20)
            Me.columnLaw21 = New DataColumn("Law21", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw21)
            Me.columnDirector = New DataColumn("Director", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnPassesYear = New DataColumn("PassesYear", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesYear)
            Me.columnPassesMonth = New DataColumn("PassesMonth", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesMonth)
            Me.columnPassesDay = New DataColumn("PassesDay", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassesDay)
            Me.columnApplicant = New DataColumn("Applicant", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant)
            Me.columnApplicant2 = New DataColumn("Applicant2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicant2)
            ' The True argument makes ID the primary key, which Rows.Find in FindByID depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, True))
            ' AutoIncrement gives each new row the next ID. With AllowDBNull False and Unique
            ' True, every row carries a distinct, non-null ID.
            Me.columnID.AutoIncrement = True
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
        End Sub

        Public Function NewTable76Row() As Table76Row
            ' Returns a detached row that has its defaults and an auto-incremented ID. It joins
            ' the table only when passed to AddTable76Row.
            Return CType(Me.NewRow, Table76Row)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row the table creates, including rows loaded by Fill or
        ''' ReadXml, is a Table76Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New Table76Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable to build row arrays of Table76Row, so typed arrays such as the
        ''' result of Select hold this row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(Table76Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the plain DataTable RowChanged event run
            ' before the typed event.
            MyBase.OnRowChanged(e)
            ' Table76RowChangedEvent is the backing delegate that Visual Basic creates for the
            ' event, so the wrapper object is built only when something is subscribed.
            If (Not (Me.Table76RowChangedEvent) Is Nothing) Then
                RaiseEvent Table76RowChanged(Me, New Table76RowChangeEvent(CType(e.Row, Table76Row), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' A handler that throws during RowChanging, whether untyped or typed, cancels the
            ' pending change, because the exception propagates back to the caller making it.
            MyBase.OnRowChanging(e)
            If (Not (Me.Table76RowChangingEvent) Is Nothing) Then
                RaiseEvent Table76RowChanging(Me, New Table76RowChangeEvent(CType(e.Row, Table76Row), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after the row is marked Deleted, so a handler that reads its current values
            ' gets an exception. The row still belongs to the table until AcceptChanges.
            MyBase.OnRowDeleted(e)
            If (Not (Me.Table76RowDeletedEvent) Is Nothing) Then
                RaiseEvent Table76RowDeleted(Me, New Table76RowChangeEvent(CType(e.Row, Table76Row), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the deletion takes effect, so handlers can still read the row's current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.Table76RowDeletingEvent) Is Nothing) Then
                RaiseEvent Table76RowDeleting(Me, New Table76RowChangeEvent(CType(e.Row, Table76Row), e.Action))
            End If
        End Sub

        Public Sub RemoveTable76Row(ByVal row As Table76Row)
            ' Rows.Remove deletes the row and accepts that change at once, so it leaves the table
            ' with no Deleted state for a data adapter to send. The row must belong to this table.
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class Table76Row
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Cached once in the constructor, so every property reaches the table's columns without
        ''' looking them up or casting again.
        ''' </summary>
        Private tableTable76 As Table76DataTable

        ''' <summary>
        ''' Created only through the table's NewRowFromBuilder. Me.Table is therefore always a
        ''' Table76DataTable, and the cast cannot fail.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable76 = CType(Me.Table, Table76DataTable)
        End Sub

        Public Property ID() As Integer
            Get
                ' Has no DBNull guard, because ID is non-nullable and auto-incremented, so any row
                ' created by the table has a value here.
                Return CType(Me(Me.tableTable76.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTable76.IDColumn) = value
            End Set
        End Property

        Public Property HousingID() As Integer
            Get
                Try
                    ' A DBNull cell cannot convert to Integer and throws InvalidCastException,
                    ' which the catch rethrows as a StrongTypingException with the DBNull message.
                    ' Callers should test IsHousingIDNull before reading.
                    Return CType(Me(Me.tableTable76.HousingIDColumn), Integer)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTable76.HousingIDColumn) = value
            End Set
        End Property

        Public Property Law10() As String
            Get
                Try
                    ' The string getters follow the same pattern: converting DBNull to String
                    ' throws, so a null Law10 cell surfaces as a StrongTypingException rather than
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tableTable76.Law10Column), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes straight through the row indexer. Each setter therefore raises the
                ' table's change events and is checked against the column's type and constraints.
                Me(Me.tableTable76.Law10Column) = value
            End Set
        End Property

        Public Property Law20() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.Law20Column), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.Law20Column) = value
            End Set
        End Property

        Public Property Law21() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.Law21Column), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.Law21Column) = value
            End Set
        End Property

        Public Property Director() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.DirectorColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.DirectorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PassesYear, PassesMonth and PassesDay are stored as strings, each in its own column. The
        ''' table applies no date check or range rule to them.
        ''' </summary>
        Public Property PassesYear() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.PassesYearColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.PassesYearColumn) = value
            End Set
        End Property

        Public Property PassesMonth() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.PassesMonthColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.PassesMonthColumn) = value
            End Set
        End Property

        Public Property PassesDay() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.PassesDayColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.PassesDayColumn) = value
            End Set
        End Property

        Public Property Applicant() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.ApplicantColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.ApplicantColumn) = value
            End Set
        End Property

        Public Property Applicant2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable76.Applicant2Column), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable76.Applicant2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True for a DBNull cell. Check this before reading HousingID, whose getter would
        ''' otherwise throw.
        ''' </summary>
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable76.HousingIDColumn)
        End Function

        ''' <summary>
        ''' Clears HousingID to DBNull. The column allows nulls because InitClass only sets
        ''' AllowDBNull = False on ID.
        ''' </summary>
        Public Sub SetHousingIDNull()
            Me(Me.tableTable76.HousingIDColumn) = System.Convert.DBNull
        End Sub

        Public Function IsLaw10Null() As Boolean
            Return Me.IsNull(Me.tableTable76.Law10Column)
        End Function

        Public Sub SetLaw10Null()
            Me(Me.tableTable76.Law10Column) = System.Convert.DBNull
        End Sub

        Public Function IsLaw20Null() As Boolean
            Return Me.IsNull(Me.tableTable76.Law20Column)
        End Function

        Public Sub SetLaw20Null()
            Me(Me.tableTable76.Law20Column) = System.Convert.DBNull
        End Sub

        Public Function IsLaw21Null() As Boolean
            Return Me.IsNull(Me.tableTable76.Law21Column)
        End Function

        Public Sub SetLaw21Null()
            Me(Me.tableTable76.Law21Column) = System.Convert.DBNull
        End Sub

        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableTable76.DirectorColumn)
        End Function

        Public Sub SetDirectorNull()
            Me(Me.tableTable76.DirectorColumn) = System.Convert.DBNull
        End Sub

        Public Function IsPassesYearNull() As Boolean
            Return Me.IsNull(Me.tableTable76.PassesYearColumn)
        End Function

        Public Sub SetPassesYearNull()
            Me(Me.tableTable76.PassesYearColumn) = System.Convert.DBNull
        End Sub

        Public Function IsPassesMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable76.PassesMonthColumn)
        End Function

        Public Sub SetPassesMonthNull()
            Me(Me.tableTable76.PassesMonthColumn) = System.Convert.DBNull
        End Sub

        Public Function IsPassesDayNull() As Boolean
            Return Me.IsNull(Me.tableTable76.PassesDayColumn)
        End Function

        Public Sub SetPassesDayNull()
            Me(Me.tableTable76.PassesDayColumn) = System.Convert.DBNull
        End Sub

        Public Function IsApplicantNull() As Boolean
            Return Me.IsNull(Me.tableTable76.ApplicantColumn)
        End Function

        Public Sub SetApplicantNull()
            Me(Me.tableTable76.ApplicantColumn) = System.Convert.DBNull
        End Sub

        Public Function IsApplicant2Null() As Boolean
            Return Me.IsNull(Me.tableTable76.Applicant2Column)
        End Function

        Public Sub SetApplicant2Null()
            Me(Me.tableTable76.Applicant2Column) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class Table76RowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Holds the row whose change triggered the event. It is the same instance the table holds,
        ''' not a copy.
        ''' </summary>
        Private eventRow As Table76Row
        Private eventAction As System.Data.DataRowAction

        Public Sub New(ByVal row As Table76Row, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Table76Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class Table77DataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for Table77, one per column, which the table's column accessors hand to
        ''' the row class.
        ''' </summary>
        Private columnID As DataColumn

        Private columnHousingID As DataColumn

        Private columnApplicantKana As DataColumn

        Private columnApplicantName As DataColumn

        Private columnApplicantMail As DataColumn

        Private columnApplicantAddress1 As DataColumn

        Private columnApplicantAddress2 As DataColumn

        Private columnApplicantTel As DataColumn

        Private columnDesignerQuolification As DataColumn

        Private columnDesignerRegist1 As DataColumn

        Private columnDesignerNum1 As DataColumn

        Private columnDesignerName As DataColumn

        Private columnDesignerOffice As DataColumn

        Private columnDesignerRegist2 As DataColumn

        Private columnDesignerNum2 As DataColumn

        Private columnDesignerOfficeName As DataColumn

        Private columnDesignerMail As DataColumn

        Private columnDesignerAddress1 As DataColumn

        Private columnDesignerAddress2 As DataColumn

        Private columnDesignerTel As DataColumn

        Private columnAddress0101 As DataColumn

        Private columnAddress0102 As DataColumn

        Private columnAddress0201 As DataColumn

        Private columnAddress0202 As DataColumn

        Private columnSiteAreaUse As DataColumn

        Private columnOtherAddress As DataColumn

        Private columnStructureClass As DataColumn

        Private columnStructureName As DataColumn

        Private columnStructureHeight As DataColumn

        Private columnStructureConst1 As DataColumn

        Private columnStructureConst2 As DataColumn

        Private columnStructureArea1 As DataColumn

        Private columnStructureArea2 As DataColumn

        Private columnStructureNum1 As DataColumn

        Private columnStructureNum2 As DataColumn

        Private columnStructureOther As DataColumn

        Private columnStartDateYear As DataColumn

        Private columnStartDateMonth As DataColumn

        Private columnStartDateDay As DataColumn

        Private columnCompletDateYear As DataColumn

        Private columnCompletDateMonth As DataColumn

        Private columnCompletDateDay As DataColumn

        Private columnNote As DataColumn

        ''' <summary>
        ''' Names the table "Table77" and builds its schema at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("Table77")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Uses the same rules as Table76's copying constructor: CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the source table's DataSet, which
        ''' therefore must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend so that the Table77 row class can read and write through the cached column
        ''' objects.
        ''' </summary>
        Friend ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Friend ReadOnly Property HousingIDColumn() As DataColumn
            Get
                Return Me.columnHousingID
            End Get
        End Property

        Friend ReadOnly Property ApplicantKanaColumn() As DataColumn
            Get
                Return Me.columnApplicantKana
            End Get
        End Property

        ''' <summary>
        ''' These typed events carry Table77 rows, so handlers work with the typed row instead of a
        ''' plain DataRow.
        ''' </summary>
        Public Event Table77RowChanging As Table77RowChangeEventHandler

        Public Event Table77RowDeleted As Table77RowChangeEventHandler

        Public Event Table77RowDeleting As Table77RowChangeEventHandler

        Public Event Table77RowChanged As Table77RowChangeEventHandler

    End Class

End Class
