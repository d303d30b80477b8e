' Defines the typed table and typed row used for one 66-column record set in dsShinseikun.
' Table4DataTable.InitClass creates the columns in a fixed order and makes ID an auto-numbered
' primary key. The table's row-factory overrides make every row it builds a Table4Row. Each
' Table4Row keeps a reference to its owning table and reads and writes every field through that
' table's column members, converting the stored object to the property's type. Writing through a
' row property reaches the table's OnRowChanging and OnRowChanged overrides, which re-raise the
' change as typed events that carry the Table4Row and the action.
Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the schema column by column. The order of the Add calls sets each column's
        ''' ordinal, which positional access such as row(29) and the order of ItemArray depend on.
        ''' ID is ordinal 0, HousingID 1 and Number 2. The five UseClass/UseName pairs take ordinals
        ''' 3 to 12, and CheckExistenceNum2 ends at 28. The thirty FloorArea columns take 29 to 58,
        ''' and Roof through Note take 59 to 65, for 66 columns in all. Inserting a column anywhere
        ''' shifts every later ordinal.
        ''' </summary>
        Private Sub InitClass()
            ' The third argument, Nothing, means no Expression, so each value is stored rather
            ' than computed. MappingType.Element makes WriteXml and ReadXml treat each column as a
            ' child element of the row's element, not as an attribute.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' HousingID is declared Integer but is not marked non-nullable. A row can therefore
            ' exist with HousingID unset, and its typed getter then throws.
            Me.columnHousingID = New Global.System.Data.DataColumn("HousingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousingID)
            ' Short (Int16) holds -32768 to 32767. A setter value outside that range cannot reach
            ' the column, because the Short property parameter rejects it at the call site.
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            ' UseClass1 through UseName5 are five String pairs, added class-then-name for each
            ' index. The pairing is kept only by name and adjacent ordinals; nothing here links a
            ' class value to its name value.
            Me.columnUseClass1 = New Global.System.Data.DataColumn("UseClass1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass1)
            Me.columnUseName1 = New Global.System.Data.DataColumn("UseName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName1)
            Me.columnUseClass2 = New Global.System.Data.DataColumn("UseClass2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass2)
            Me.columnUseName2 = New Global.System.Data.DataColumn("UseName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName2)
            Me.columnUseClass3 = New Global.System.Data.DataColumn("UseClass3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass3)
            Me.columnUseName3 = New Global.System.Data.DataColumn("UseName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName3)
            Me.columnUseClass4 = New Global.System.Data.DataColumn("UseClass4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass4)
            Me.columnUseName4 = New Global.System.Data.DataColumn("UseName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName4)
            Me.columnUseClass5 = New Global.System.Data.DataColumn("UseClass5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseClass5)
            Me.columnUseName5 = New Global.System.Data.DataColumn("UseName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseName5)
            ' ConstClass is numeric (Short), while Structure1, Structure2 and FireResist after it
            ' are String. Code that copies these between rows must keep their types apart.
            Me.columnConstClass = New Global.System.Data.DataColumn("ConstClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstClass)
            Me.columnStructure1 = New Global.System.Data.DataColumn("Structure1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructure1)
            Me.columnStructure2 = New Global.System.Data.DataColumn("Structure2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructure2)
            Me.columnFireResist = New Global.System.Data.DataColumn("FireResist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireResist)
            ' LayerNumb1 to LayerNumb4 are four separate Short columns rather than one
            ' multi-valued field. Each can be DBNull on its own.
            Me.columnLayerNumb1 = New Global.System.Data.DataColumn("LayerNumb1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerNumb1)
            Me.columnLayerNumb2 = New Global.System.Data.DataColumn("LayerNumb2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerNumb2)
            Me.columnLayerNumb3 = New Global.System.Data.DataColumn("LayerNumb3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerNumb3)
            Me.columnLayerNumb4 = New Global.System.Data.DataColumn("LayerNumb4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerNumb4)
            ' HeightMax and HeightEavesMax use Double, so fractional values are kept exactly as
            ' binary floating point allows. Comparisons for equality on them may fail for values
            ' like 0.1.
            Me.columnHeightMax = New Global.System.Data.DataColumn("HeightMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightMax)
            Me.columnHeightEavesMax = New Global.System.Data.DataColumn("HeightEavesMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightEavesMax)
            ' EquipmentKind1 and EquipmentKind2 are free String columns with no length limit set
            ' here. MaxLength stays at its default of -1, meaning unlimited.
            Me.columnEquipmentKind1 = New Global.System.Data.DataColumn("EquipmentKind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentKind1)
            Me.columnEquipmentKind2 = New Global.System.Data.DataColumn("EquipmentKind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentKind2)
            ' CheckExistence is numeric (Short), but CheckExistenceClass and both
            ' CheckExistenceNum columns are String despite the Num in their names. Digits stored
            ' there keep leading zeros and are not validated as numbers.
            Me.columnCheckExistence = New Global.System.Data.DataColumn("CheckExistence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistence)
            Me.columnCheckExistenceClass = New Global.System.Data.DataColumn("CheckExistenceClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceClass)
            Me.columnCheckExistenceNum1 = New Global.System.Data.DataColumn("CheckExistenceNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceNum1)
            Me.columnCheckExistenceNum2 = New Global.System.Data.DataColumn("CheckExistenceNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExistenceNum2)
            ' The FloorArea columns come in ten groups, 01 through 10, and each group has the same
            ' three-column shape. Column xx01 is Short and columns xx02 and xx03 are Double. For
            ' example, group 03 is FloorArea0301 (Short, ordinal 35), FloorArea0302 (Double, 36)
            ' and FloorArea0303 (Double, 37). The ordinal of group g's first column is 29 +
            ' 3×(g−1).
            Me.columnFloorArea0101 = New Global.System.Data.DataColumn("FloorArea0101", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0101)
            Me.columnFloorArea0102 = New Global.System.Data.DataColumn("FloorArea0102", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0102)
            Me.columnFloorArea0103 = New Global.System.Data.DataColumn("FloorArea0103", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0103)
            Me.columnFloorArea0201 = New Global.System.Data.DataColumn("FloorArea0201", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0201)
            Me.columnFloorArea0202 = New Global.System.Data.DataColumn("FloorArea0202", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0202)
            Me.columnFloorArea0203 = New Global.System.Data.DataColumn("FloorArea0203", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0203)
            Me.columnFloorArea0301 = New Global.System.Data.DataColumn("FloorArea0301", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0301)
            Me.columnFloorArea0302 = New Global.System.Data.DataColumn("FloorArea0302", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0302)
            Me.columnFloorArea0303 = New Global.System.Data.DataColumn("FloorArea0303", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0303)
            Me.columnFloorArea0401 = New Global.System.Data.DataColumn("FloorArea0401", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0401)
            Me.columnFloorArea0402 = New Global.System.Data.DataColumn("FloorArea0402", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0402)
            Me.columnFloorArea0403 = New Global.System.Data.DataColumn("FloorArea0403", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0403)
            Me.columnFloorArea0501 = New Global.System.Data.DataColumn("FloorArea0501", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0501)
            Me.columnFloorArea0502 = New Global.System.Data.DataColumn("FloorArea0502", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0502)
            Me.columnFloorArea0503 = New Global.System.Data.DataColumn("FloorArea0503", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0503)
            Me.columnFloorArea0601 = New Global.System.Data.DataColumn("FloorArea0601", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0601)
            Me.columnFloorArea0602 = New Global.System.Data.DataColumn("FloorArea0602", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0602)
            Me.columnFloorArea0603 = New Global.System.Data.DataColumn("FloorArea0603", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0603)
            Me.columnFloorArea0701 = New Global.System.Data.DataColumn("FloorArea0701", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0701)
            Me.columnFloorArea0702 = New Global.System.Data.DataColumn("FloorArea0702", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0702)
            Me.columnFloorArea0703 = New Global.System.Data.DataColumn("FloorArea0703", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0703)
            Me.columnFloorArea0801 = New Global.System.Data.DataColumn("FloorArea0801", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0801)
            Me.columnFloorArea0802 = New Global.System.Data.DataColumn("FloorArea0802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0802)
            Me.columnFloorArea0803 = New Global.System.Data.DataColumn("FloorArea0803", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0803)
            Me.columnFloorArea0901 = New Global.System.Data.DataColumn("FloorArea0901", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0901)
            Me.columnFloorArea0902 = New Global.System.Data.DataColumn("FloorArea0902", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0902)
            Me.columnFloorArea0903 = New Global.System.Data.DataColumn("FloorArea0903", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea0903)
            Me.columnFloorArea1001 = New Global.System.Data.DataColumn("FloorArea1001", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1001)
            Me.columnFloorArea1002 = New Global.System.Data.DataColumn("FloorArea1002", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1002)
            Me.columnFloorArea1003 = New Global.System.Data.DataColumn("FloorArea1003", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorArea1003)
            ' Roof, Wall and Eaves are String, and FloorHeight between them and RestRoom is
            ' Double. A later loop over ordinals 59 to 65 cannot assume a single type.
            Me.columnRoof = New Global.System.Data.DataColumn("Roof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoof)
            Me.columnWall = New Global.System.Data.DataColumn("Wall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWall)
            Me.columnEaves = New Global.System.Data.DataColumn("Eaves", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEaves)
            Me.columnFloorHeight = New Global.System.Data.DataColumn("FloorHeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorHeight)
            Me.columnRestRoom = New Global.System.Data.DataColumn("RestRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestRoom)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key. Rows.Find(id) then works on ID, and adding a second row with an existing ID
            ' raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With the default seed of 0 and step of 1, three rows created in an empty table
            ' receive IDs 0, 1 and 2. The value is assigned when the row is created, before it is
            ' added to Rows.
            Me.columnID.AutoIncrement = true
            ' Adding a row whose ID is DBNull fails with a NoNullAllowedException. Together with
            ' AutoIncrement, this keeps ID always filled, which is why the ID getter has no DBNull
            ' guard.
            Me.columnID.AllowDBNull = false
            ' The column already carries the unique constraint added above, so this flag agrees
            ' with that constraint rather than describing a separate rule.
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached Table4Row that already has its auto-incremented ID. The row is not
        ''' part of the table, and raises no row events, until it is passed to Rows.Add.
        ''' </summary>
        Public Function NewTable4Row() As Table4Row
            ' NewRow builds its row through NewRowFromBuilder below, which always returns a
            ' Table4Row, so this cast cannot fail for rows made by this table.
            Return CType(Me.NewRow,Table4Row)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a row object, including from NewRow and when
        ''' loading data. Returning Table4Row here is what lets every other member cast rows of this
        ''' table to Table4Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder can only be supplied by DataTable, so the Friend Table4Row constructor
            ' is reached only through this path.
            Return New Table4Row(builder)
        End Function
        
        ''' <summary>
        ''' DataTable uses this type when it creates row arrays, for example for the results of
        ''' Select. Those arrays then hold Table4Row elements and match the type returned by
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table4Row)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers on the untyped RowChanged event run before handlers on
        ''' Table4RowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Casting e.Row is sound because every row of this table comes from NewRowFromBuilder.
            ' Raising an event that has no handlers does nothing.
            RaiseEvent Table4RowChanged(Me, New Table4RowChangeEvent(CType(e.Row,Table4Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a handler of either the base
        ''' event or Table4RowChanging propagates out of the write, and the proposed change is not
        ''' applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The same action value from the base arguments is passed on, so typed handlers can
            ' tell Add, Change, Commit and the other actions apart.
            RaiseEvent Table4RowChanging(Me, New Table4RowChangeEvent(CType(e.Row,Table4Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted. Reading a field of a Deleted row through the
        ''' current version raises a DeletedRowInaccessibleException, so typed handlers should not
        ''' read the row's properties here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table4RowDeleted(Me, New Table4RowChangeEvent(CType(e.Row,Table4Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read. Throwing from a handler
        ''' stops the deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table4RowDeleting(Me, New Table4RowChangeEvent(CType(e.Row,Table4Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of leaving it in the
        ''' Deleted state. A data adapter's later Update therefore sends no delete for it.
        ''' RowDeleting and RowDeleted still fire, reaching the typed events above.
        ''' </summary>
        Public Sub RemoveTable4Row(ByVal row As Table4Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table4Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly; in practice, rows are created through
        ''' the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed shape once, so every property below reaches
            ' its column without repeating the cast. A row built for any other table type would
            ' fail this cast here, at construction.
            Me.tableTable4 = CType(Me.Table,Table4DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                ' No Try block is needed: the column disallows DBNull and AutoIncrement fills it
                ' when the row is made, so the stored value is always an Integer.
                Return CType(Me(Me.tableTable4.IDColumn),Integer)
            End Get
            Set
                ' Assigning an ID by hand bypasses AutoIncrement. A value that matches another
                ' row's ID breaks the primary key and throws when the row is added or the value
                ' changes.
                Me(Me.tableTable4.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                ' Reading a DBNull value makes the CType conversion throw InvalidCastException,
                ' which is caught below. Callers that allow empty values should test row.IsNull on
                ' the column before reading.
                Try 
                    Return CType(Me(Me.tableTable4.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException, keeping the original as
                    ' the inner exception. The Japanese message says the value cannot be retrieved
                    ' because it is DBNull.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writing through the indexer outside BeginEdit raises the table's OnRowChanging
                ' and then OnRowChanged, so every setter in this class can trigger the typed
                ' events.
                Me(Me.tableTable4.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Number() As Short
            Get
                Try 
                    ' The stored object is a boxed Short, so this conversion only fails for
                    ' DBNull. For example, a fresh row with Number never set throws
                    ' StrongTypingException here rather than returning 0.
                    Return CType(Me(Me.tableTable4.NumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Because the parameter is a non-nullable Short, this setter cannot store DBNull.
                ' Clearing the field needs the untyped indexer with DBNull.Value.
                Me(Me.tableTable4.NumberColumn) = value
            End Set
        End Property
        
        Public Property UseClass1() As String
            Get
                Try 
                    ' For String columns a DBNull value also throws here rather than yielding
                    ' Nothing or an empty string. A missing UseClass1 therefore reaches callers as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTable4.UseClass1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The string is stored as given; no trimming or length check happens on this path.
                Me(Me.tableTable4.UseClass1Column) = value
            End Set
        End Property
        
        Public Property UseName1() As String
            Get
                Try 
                    ' Follows the same DBNull-to-StrongTypingException rule as UseClass1,
                    ' independently of whether UseClass1 holds a value.
                    Return CType(Me(Me.tableTable4.UseName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseName1Column) = value
            End Set
        End Property
        
        Public Property UseClass2() As String
            Get
                Try 
                    ' Each of the five UseClass and UseName getters checks only its own column. A
                    ' row can have UseClass2 set and UseName2 DBNull, and only the second read
                    ' fails.
                    Return CType(Me(Me.tableTable4.UseClass2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseClass2Column) = value
            End Set
        End Property
        
        Public Property UseName2() As String
            Get
                Try 
                    ' Reading UseName2 on a row where only UseClass2 was assigned throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTable4.UseName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseName2Column) = value
            End Set
        End Property
        
        Public Property UseClass3() As String
            Get
                Try 
                    ' Follows the same DBNull rule as the other UseClass getters.
                    Return CType(Me(Me.tableTable4.UseClass3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseClass3Column) = value
            End Set
        End Property
        
        Public Property UseName3() As String
            Get
                Try 
                    ' Follows the same DBNull rule; a null-tolerant caller must test the column
                    ' first.
                    Return CType(Me(Me.tableTable4.UseName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseName3Column) = value
            End Set
        End Property
        
        Public Property UseClass4() As String
            Get
                Try 
                    ' Follows the same DBNull rule as the UseClass getters above.
                    Return CType(Me(Me.tableTable4.UseClass4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseClass4Column) = value
            End Set
        End Property
        
        Public Property UseName4() As String
            Get
                Try 
                    ' Follows the same DBNull rule as the UseName getters above.
                    Return CType(Me(Me.tableTable4.UseName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseName4Column) = value
            End Set
        End Property
        
        Public Property UseClass5() As String
            Get
                Try 
                    ' UseClass5 is the last of the five class columns, at ordinal 11, and follows
                    ' the same DBNull rule.
                    Return CType(Me(Me.tableTable4.UseClass5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseClass5Column) = value
            End Set
        End Property
        
        Public Property UseName5() As String
            Get
                Try 
                    ' UseName5 is at ordinal 12 and follows the same DBNull rule.
                    Return CType(Me(Me.tableTable4.UseName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.UseName5Column) = value
            End Set
        End Property
        
        Public Property ConstClass() As Short
            Get
                Try 
                    ' ConstClass returns a Short, so callers comparing it with Integer constants
                    ' get widening conversions with no loss.
                    Return CType(Me(Me.tableTable4.ConstClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Storing a new ConstClass passes through OnRowChanging first. A typed handler
                ' that throws there leaves the old value in place.
                Me(Me.tableTable4.ConstClassColumn) = value
            End Set
        End Property
        
        Public Property Structure1() As String
            Get
                Try 
                    ' Structure1 and Structure2 are read separately; either can be DBNull while
                    ' the other holds text.
                    Return CType(Me(Me.tableTable4.Structure1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.Structure1Column) = value
            End Set
        End Property
        
        Public Property Structure2() As String
            Get
                Try 
                    ' Follows the same DBNull rule as Structure1.
                    Return CType(Me(Me.tableTable4.Structure2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.Structure2Column) = value
            End Set
        End Property
        
        Public Property FireResist() As String
            Get
                Try 
                    ' FireResist is text, not a number or flag, so any string value round-trips
                    ' unchanged.
                    Return CType(Me(Me.tableTable4.FireResistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FireResistColumn) = value
            End Set
        End Property
        
        Public Property LayerNumb1() As Short
            Get
                Try 
                    ' Each layer count is Short, and a DBNull count is reported as
                    ' StrongTypingException, never as zero.
                    Return CType(Me(Me.tableTable4.LayerNumb1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.LayerNumb1Column) = value
            End Set
        End Property
        
        Public Property LayerNumb2() As Short
            Get
                Try 
                    ' Follows the same DBNull rule as LayerNumb1.
                    Return CType(Me(Me.tableTable4.LayerNumb2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.LayerNumb2Column) = value
            End Set
        End Property
        
        Public Property LayerNumb3() As Short
            Get
                Try 
                    ' Follows the same DBNull rule as LayerNumb1.
                    Return CType(Me(Me.tableTable4.LayerNumb3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.LayerNumb3Column) = value
            End Set
        End Property
        
        Public Property LayerNumb4() As Short
            Get
                Try 
                    ' LayerNumb4 is at ordinal 20, the last of the four layer columns, and follows
                    ' the same DBNull rule.
                    Return CType(Me(Me.tableTable4.LayerNumb4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.LayerNumb4Column) = value
            End Set
        End Property
        
        Public Property HeightMax() As Double
            Get
                Try 
                    ' Returns the stored Double as is. A DBNull height throws rather than
                    ' returning 0.0 or NaN.
                    Return CType(Me(Me.tableTable4.HeightMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' A NaN or infinite Double is accepted and stored as given; this setter applies no
                ' range check.
                Me(Me.tableTable4.HeightMaxColumn) = value
            End Set
        End Property
        
        Public Property HeightEavesMax() As Double
            Get
                Try 
                    ' Follows the same DBNull rule as HeightMax.
                    Return CType(Me(Me.tableTable4.HeightEavesMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.HeightEavesMaxColumn) = value
            End Set
        End Property
        
        Public Property EquipmentKind1() As String
            Get
                Try 
                    ' Follows the same DBNull-to-StrongTypingException rule as the other String
                    ' getters.
                    Return CType(Me(Me.tableTable4.EquipmentKind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.EquipmentKind1Column) = value
            End Set
        End Property
        
        Public Property EquipmentKind2() As String
            Get
                Try 
                    ' Follows the same DBNull rule as EquipmentKind1.
                    Return CType(Me(Me.tableTable4.EquipmentKind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.EquipmentKind2Column) = value
            End Set
        End Property
        
        Public Property CheckExistence() As Short
            Get
                Try 
                    ' CheckExistence is Short, so any value from -32768 to 32767 reads back
                    ' unchanged. Only DBNull makes this getter throw.
                    Return CType(Me(Me.tableTable4.CheckExistenceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.CheckExistenceColumn) = value
            End Set
        End Property
        
        Public Property CheckExistenceClass() As String
            Get
                Try 
                    ' CheckExistenceClass is text and follows the same DBNull rule.
                    Return CType(Me(Me.tableTable4.CheckExistenceClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.CheckExistenceClassColumn) = value
            End Set
        End Property
        
        Public Property CheckExistenceNum1() As String
            Get
                Try 
                    ' Although named Num1, this column is String, so values such as "007" keep
                    ' their leading zeros and no numeric parsing occurs.
                    Return CType(Me(Me.tableTable4.CheckExistenceNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Any string, digits or not, is stored as given; the column type puts no numeric
                ' limit on it.
                Me(Me.tableTable4.CheckExistenceNum1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
