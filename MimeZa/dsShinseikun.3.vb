' Holds the typed accessors of the row class Table73Row, which read and write single cells of the
' owning table through the DataRow indexer. Each accessor uses a column object taken from the
' tableTable73 field rather than looking the column up by name. The getters cast the stored object
' to String or Double. A failed cast, which is what a DBNull cell produces, is turned into a
' StrongTypingException that carries the InvalidCastException as its inner exception. The
' IsXxxNull and SetXxxNull pairs let callers test a cell before reading it and clear it
' afterwards. A caller that may meet empty cells therefore has to call IsXxxNull first and read
' the typed property only when that returns False.
Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet

    Partial Public Class Table73Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Returns the FloorArea2202 cell as String. The column is reached by object reference
        ''' through tableTable73, so the lookup does not depend on the column's name.
        ''' </summary>
        Public Property FloorArea2202() As String
            Get
                ' Only InvalidCastException is caught. Other exceptions from the indexer, such as
                ' DeletedRowInaccessibleException when the row has been deleted, reach the caller
                ' unchanged.
                Try
                    ' CType from Object to String uses Visual Basic's runtime conversion. A
                    ' non-String value that converts to text comes back as text, while DBNull has
                    ' no conversion and fails here.
                    Return CType(Me(Me.tableTable73.FloorArea2202Column), String)
                Catch e As Global.System.InvalidCastException
                    ' The message says the value cannot be read because it is DBNull. The original
                    ' InvalidCastException is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. On an attached row in the Unchanged state, the write ends with RowState
                ' set to Modified.
                Me(Me.tableTable73.FloorArea2202Column) = value
            End Set
        End Property

        ''' <summary>
        ''' In every group shown here, the 02 and 03 suffixes are String properties and the 04 and
        ''' 05 suffixes are Double. Moving a value from FloorArea2203 into FloorArea2204 therefore
        ''' needs an explicit conversion by the caller.
        ''' </summary>
        Public Property FloorArea2203() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2203Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Storing a String replaces whatever the cell held, including DBNull. For a row
                ' that already has an Original version, the earlier value stays reachable there
                ' until AcceptChanges runs.
                Me(Me.tableTable73.FloorArea2203Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell throws here instead of returning 0. This keeps an empty area
        ''' distinguishable from an area of exactly 0 through IsFloorArea2204Null.
        ''' </summary>
        Public Property FloorArea2204() As Double
            Get
                ' An empty cell is detected by the cast failing, not by a separate null check, so
                ' the Try block is the only thing standing between a DBNull cell and a raw
                ' conversion error.
                Try
                    ' CType to Double also uses the runtime conversion, so a numeric value of
                    ' another type stored in the cell is converted, while DBNull fails and is
                    ' rewrapped.
                    Return CType(Me(Me.tableTable73.FloorArea2204Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                ' The argument is boxed into the cell. A Double can never be DBNull, so this
                ' setter cannot empty the cell; SetFloorArea2204Null does that.
                Me(Me.tableTable73.FloorArea2204Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Worked case: after FloorArea2205 = 12.5, the getter returns 12.5 and IsFloorArea2205Null
        ''' is False. After SetFloorArea2205Null, the check is True and the getter throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property FloorArea2205() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2205Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                ' On a detached row, such as one from NewRow that was never added, the value is
                ' stored but RowState stays Detached.
                Me(Me.tableTable73.FloorArea2205Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the 23 group, which repeats the layout of the 22 group: two String columns
        ''' followed by two Double columns.
        ''' </summary>
        Public Property FloorArea2302() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2302Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Like every setter in this class, this one writes the value as given. No
                ' trimming, range check or validation happens before it reaches the table.
                Me(Me.tableTable73.FloorArea2302Column) = value
            End Set
        End Property

        Public Property FloorArea2303() As String
            Get
                Try
                    ' An empty cell surfaces as StrongTypingException, not as Nothing. Code that
                    ' tests the result for Nothing to detect a missing value must call
                    ' IsFloorArea2303Null instead.
                    Return CType(Me(Me.tableTable73.FloorArea2303Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea2303Column) = value
            End Set
        End Property

        ''' <summary>
        ''' One empty cell aborts a read with an exception. Any loop that reads several area columns
        ''' has to check each one with its IsXxxNull helper before touching the typed property.
        ''' </summary>
        Public Property FloorArea2304() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2304Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea2304Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Closes the 23 group. Its matching IsFloorArea2305Null and SetFloorArea2305Null appear
        ''' further down with the other null helpers.
        ''' </summary>
        Public Property FloorArea2305() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2305Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea2305Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The 24 group repeats the same four-column layout. Only the column reference taken from
        ''' tableTable73 differs between these accessors.
        ''' </summary>
        Public Property FloorArea2402() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2402Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea2402Column) = value
            End Set
        End Property

        Public Property FloorArea2403() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2403Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea2403Column) = value
            End Set
        End Property

        Public Property FloorArea2404() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2404Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea2404Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A cell that was never written starts as DBNull on a new row when its column has no
        ''' DefaultValue, so reading this property right after NewRow throws in that case.
        ''' </summary>
        Public Property FloorArea2405() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea2405Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea2405Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The 31 group starts at suffix 01 and has three String columns, 3101 to 3103, before its
        ''' two Double columns. Unlike the 2x groups here, it has an 01 member.
        ''' </summary>
        Public Property FloorArea3101() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3101Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3101Column) = value
            End Set
        End Property

        Public Property FloorArea3102() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3102Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3102Column) = value
            End Set
        End Property

        Public Property FloorArea3103() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3103Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3103Column) = value
            End Set
        End Property

        Public Property FloorArea3104() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3104Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3104Column) = value
            End Set
        End Property

        Public Property FloorArea3105() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3105Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3105Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The 32, 33 and 34 groups return to the 02 to 05 layout with no 01 member: String at 02
        ''' and 03, Double at 04 and 05.
        ''' </summary>
        Public Property FloorArea3202() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3202Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3202Column) = value
            End Set
        End Property

        Public Property FloorArea3203() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3203Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3203Column) = value
            End Set
        End Property

        Public Property FloorArea3204() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3204Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3204Column) = value
            End Set
        End Property

        Public Property FloorArea3205() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3205Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3205Column) = value
            End Set
        End Property

        Public Property FloorArea3302() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3302Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3302Column) = value
            End Set
        End Property

        Public Property FloorArea3303() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3303Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3303Column) = value
            End Set
        End Property

        Public Property FloorArea3304() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3304Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3304Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: FloorArea3305 = 7 stores the boxed Double 7.0, because the Integer argument
        ''' widens to Double before the setter runs.
        ''' </summary>
        Public Property FloorArea3305() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3305Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3305Column) = value
            End Set
        End Property

        Public Property FloorArea3402() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3402Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3402Column) = value
            End Set
        End Property

        Public Property FloorArea3403() As String
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3403Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTable73.FloorArea3403Column) = value
            End Set
        End Property

        Public Property FloorArea3404() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3404Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3404Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Every getter above shares the same try, cast and rewrap shape. A change to how empty
        ''' cells are reported would have to be repeated in each one to stay consistent.
        ''' </summary>
        Public Property FloorArea3405() As Double
            Get
                Try
                    Return CType(Me(Me.tableTable73.FloorArea3405Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTable73.FloorArea3405Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull tests the cell for DBNull without converting it, so it works the same for
        ''' String and Double columns. Call it before any typed read of HousingID.
        ''' </summary>
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable73.HousingIDColumn)
        End Function

        Public Sub SetHousingIDNull()
            ' Convert.DBNull is the same object as DBNull.Value. The write passes through the
            ' indexer like the typed setters, so a column that disallows nulls throws
            ' NoNullAllowedException instead of clearing.
            Me(Me.tableTable73.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On a row fresh from NewRow, a column whose DefaultValue was never set starts as DBNull,
        ''' so this returns True until Number is written.
        ''' </summary>
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.tableTable73.NumberColumn)
        End Function

        Public Sub SetNumberNull()
            Me(Me.tableTable73.NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConstClassNull() As Boolean
            Return Me.IsNull(Me.tableTable73.ConstClassColumn)
        End Function

        Public Sub SetConstClassNull()
            Me(Me.tableTable73.ConstClassColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStructure1Null() As Boolean
            Return Me.IsNull(Me.tableTable73.Structure1Column)
        End Function

        Public Sub SetStructure1Null()
            Me(Me.tableTable73.Structure1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStructure2Null() As Boolean
            Return Me.IsNull(Me.tableTable73.Structure2Column)
        End Function

        Public Sub SetStructure2Null()
            Me(Me.tableTable73.Structure2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other IsXxxNull helpers, this reads the row's default version. Inside an open
        ''' BeginEdit it therefore sees the proposed value rather than the committed one.
        ''' </summary>
        Public Function IsHeightMaxNull() As Boolean
            Return Me.IsNull(Me.tableTable73.HeightMaxColumn)
        End Function

        Public Sub SetHeightMaxNull()
            Me(Me.tableTable73.HeightMaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHeightEavesMaxNull() As Boolean
            Return Me.IsNull(Me.tableTable73.HeightEavesMaxColumn)
        End Function

        Public Sub SetHeightEavesMaxNull()
            Me(Me.tableTable73.HeightEavesMaxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Neither method of an Is/Set pair casts the value. Each pair therefore behaves the same
        ''' whether its column's typed property is String or Double.
        ''' </summary>
        Public Function IsFloorArea1101Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1101Column)
        End Function

        ''' <summary>
        ''' After SetFloorArea1101Null, IsFloorArea1101Null returns True. Any later write of a
        ''' non-null value through the indexer makes it False again.
        ''' </summary>
        Public Sub SetFloorArea1101Null()
            Me(Me.tableTable73.FloorArea1101Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1102Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1102Column)
        End Function

        Public Sub SetFloorArea1102Null()
            Me(Me.tableTable73.FloorArea1102Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1103Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1103Column)
        End Function

        Public Sub SetFloorArea1103Null()
            Me(Me.tableTable73.FloorArea1103Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1104Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1104Column)
        End Function

        Public Sub SetFloorArea1104Null()
            Me(Me.tableTable73.FloorArea1104Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1105Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1105Column)
        End Function

        Public Sub SetFloorArea1105Null()
            Me(Me.tableTable73.FloorArea1105Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1202Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1202Column)
        End Function

        Public Sub SetFloorArea1202Null()
            Me(Me.tableTable73.FloorArea1202Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1203Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1203Column)
        End Function

        Public Sub SetFloorArea1203Null()
            Me(Me.tableTable73.FloorArea1203Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1204Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1204Column)
        End Function

        Public Sub SetFloorArea1204Null()
            Me(Me.tableTable73.FloorArea1204Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1205Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1205Column)
        End Function

        Public Sub SetFloorArea1205Null()
            Me(Me.tableTable73.FloorArea1205Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1302Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1302Column)
        End Function

        Public Sub SetFloorArea1302Null()
            Me(Me.tableTable73.FloorArea1302Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1303Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1303Column)
        End Function

        Public Sub SetFloorArea1303Null()
            Me(Me.tableTable73.FloorArea1303Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1304Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1304Column)
        End Function

        Public Sub SetFloorArea1304Null()
            Me(Me.tableTable73.FloorArea1304Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1305Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1305Column)
        End Function

        Public Sub SetFloorArea1305Null()
            Me(Me.tableTable73.FloorArea1305Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1402Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1402Column)
        End Function

        Public Sub SetFloorArea1402Null()
            ' After AcceptChanges, the cleared state becomes the Original version, so a later
            ' RejectChanges no longer brings the old value back.
            Me(Me.tableTable73.FloorArea1402Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1403Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1403Column)
        End Function

        Public Sub SetFloorArea1403Null()
            Me(Me.tableTable73.FloorArea1403Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1404Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1404Column)
        End Function

        Public Sub SetFloorArea1404Null()
            Me(Me.tableTable73.FloorArea1404Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea1405Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea1405Column)
        End Function

        Public Sub SetFloorArea1405Null()
            Me(Me.tableTable73.FloorArea1405Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2101Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2101Column)
        End Function

        Public Sub SetFloorArea2101Null()
            Me(Me.tableTable73.FloorArea2101Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2102Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2102Column)
        End Function

        Public Sub SetFloorArea2102Null()
            Me(Me.tableTable73.FloorArea2102Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2103Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2103Column)
        End Function

        Public Sub SetFloorArea2103Null()
            Me(Me.tableTable73.FloorArea2103Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2104Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2104Column)
        End Function

        Public Sub SetFloorArea2104Null()
            Me(Me.tableTable73.FloorArea2104Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2105Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2105Column)
        End Function

        Public Sub SetFloorArea2105Null()
            Me(Me.tableTable73.FloorArea2105Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a row whose FloorArea2202 cell is empty, this returns True and the FloorArea2202
        ''' getter would throw. After FloorArea2202 = "", this returns False and the getter yields
        ''' an empty string.
        ''' </summary>
        Public Function IsFloorArea2202Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2202Column)
        End Function

        Public Sub SetFloorArea2202Null()
            Me(Me.tableTable73.FloorArea2202Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2203Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2203Column)
        End Function

        Public Sub SetFloorArea2203Null()
            Me(Me.tableTable73.FloorArea2203Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2204Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2204Column)
        End Function

        Public Sub SetFloorArea2204Null()
            Me(Me.tableTable73.FloorArea2204Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2205Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2205Column)
        End Function

        Public Sub SetFloorArea2205Null()
            Me(Me.tableTable73.FloorArea2205Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2302Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2302Column)
        End Function

        Public Sub SetFloorArea2302Null()
            Me(Me.tableTable73.FloorArea2302Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2303Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2303Column)
        End Function

        Public Sub SetFloorArea2303Null()
            Me(Me.tableTable73.FloorArea2303Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2304Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2304Column)
        End Function

        Public Sub SetFloorArea2304Null()
            Me(Me.tableTable73.FloorArea2304Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2305Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2305Column)
        End Function

        Public Sub SetFloorArea2305Null()
            ' Clearing raises the same change events as a typed write and marks an attached
            ' Unchanged row Modified. Until AcceptChanges, RejectChanges can restore the prior
            ' area.
            Me(Me.tableTable73.FloorArea2305Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2402Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2402Column)
        End Function

        Public Sub SetFloorArea2402Null()
            Me(Me.tableTable73.FloorArea2402Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2403Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2403Column)
        End Function

        Public Sub SetFloorArea2403Null()
            Me(Me.tableTable73.FloorArea2403Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2404Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2404Column)
        End Function

        Public Sub SetFloorArea2404Null()
            Me(Me.tableTable73.FloorArea2404Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea2405Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea2405Column)
        End Function

        Public Sub SetFloorArea2405Null()
            Me(Me.tableTable73.FloorArea2405Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea3101Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea3101Column)
        End Function

        Public Sub SetFloorArea3101Null()
            Me(Me.tableTable73.FloorArea3101Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea3102Null() As Boolean
            ' FloorArea3102 is a String column, and an empty string stored there is not DBNull.
            ' This returns False for "" and True only for a cleared cell or an unwritten one with
            ' no default.
            Return Me.IsNull(Me.tableTable73.FloorArea3102Column)
        End Function

        Public Sub SetFloorArea3102Null()
            Me(Me.tableTable73.FloorArea3102Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFloorArea3103Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea3103Column)
        End Function

        Public Sub SetFloorArea3103Null()
            Me(Me.tableTable73.FloorArea3103Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Double column read by FloorArea3104. When this returns True, that getter would
        ''' throw StrongTypingException, so callers branch on this result before reading.
        ''' </summary>
        Public Function IsFloorArea3104Null() As Boolean
            Return Me.IsNull(Me.tableTable73.FloorArea3104Column)
        End Function

    End Class

End Class
