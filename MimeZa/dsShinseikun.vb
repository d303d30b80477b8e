' Gives the Table12 table and its rows strongly typed access within the typed dataset. The table
' forwards each base row event as a matching Table12 event whose argument already holds the row
' cast to Table12Row. Each Table12Row property reads or writes one cell through a column object of
' the table the row was created for, and the row caches that table in its constructor. Most
' getters turn a DBNull cast failure into a StrongTypingException. Setters store values straight
' into the row, which fires the table's change events and so reaches the typed events.
' RemoveTable12Row drops a row from the row collection rather than leaving it marked as deleted.
Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table12DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Runs after a row change has been applied. The base call comes first, so handlers of the
        ''' untyped DataTable.RowChanged event see the change before handlers of the typed
        ''' Table12RowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Table12RowChangedEvent is the backing delegate the compiler makes for the
            ' Table12RowChanged event. Testing it for Nothing skips building a
            ' Table12RowChangeEvent argument when no handler is attached.
            If (Not (Me.Table12RowChangedEvent) Is Nothing) Then
                ' The cast succeeds only when e.Row is a Table12Row, and any other row type would
                ' throw InvalidCastException inside the notification. e.Action passes through
                ' unchanged, for example Add for a newly added row, or Change after one of the
                ' setters below writes a cell.
                RaiseEvent Table12RowChanged(Me, New Table12RowChangeEvent(CType(e.Row,Table12Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. As in OnRowChanged, the base handlers run first and
        ''' the typed Table12RowChanging handlers run after them.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Uses the same no-handler shortcut as the changed event. Changing and Changed share
            ' the argument type Table12RowChangeEvent, so a handler can tell them apart only by
            ' the event it subscribed to.
            If (Not (Me.Table12RowChangingEvent) Is Nothing) Then
                RaiseEvent Table12RowChanging(Me, New Table12RowChangeEvent(CType(e.Row,Table12Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Called once a row has been deleted. Typed handlers get a Table12Row whose RowState is
        ''' Deleted, so reading it through the properties below fails in the DataRow indexer, which
        ''' refuses current-version access to deleted rows.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Table12RowDeletedEvent) Is Nothing) Then
                RaiseEvent Table12RowDeleted(Me, New Table12RowChangeEvent(CType(e.Row,Table12Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion, while the row's values can still be read through the typed
        ''' properties. Base handlers again run ahead of the typed Table12RowDeleting handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Table12RowDeletingEvent) Is Nothing) Then
                RaiseEvent Table12RowDeleting(Me, New Table12RowChangeEvent(CType(e.Row,Table12Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright. DataRowCollection.Remove acts like Delete followed by
        ''' AcceptChanges, so the row leaves the table and GetChanges will not list it as deleted.
        ''' Use row.Delete instead when the deletion must stay pending for a later save.
        ''' </summary>
        Public Sub RemoveTable12Row(ByVal row As Table12Row)
            ' Because Remove deletes the row before accepting the change, OnRowDeleting and
            ' OnRowDeleted above fire for this row during the call.
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table12Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so rows are created only inside this assembly, from a DataRowBuilder that the
        ''' owning table supplies. Outside code gets new rows from the table instead of calling New.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, so every property reaches its column objects without
            ' recasting Me.Table. The cast throws InvalidCastException if the builder belongs to a
            ' table other than a Table12DataTable, and every property below depends on this field
            ' being set here.
            Me.tableTable12 = CType(Me.Table,Table12DataTable)
        End Sub
        
        ''' <summary>
        ''' ID is read without a Try block, unlike the other properties. A DBNull cell therefore
        ''' surfaces as a plain InvalidCastException from the conversion rather than as a
        ''' StrongTypingException.
        ''' </summary>
        Public Property ID() As Integer
            Get
                ' The Object returned by the row indexer goes through the VB CType conversion, so
                ' a stored Integer 42 comes back as 42. The current version of the cell is read,
                ' so on a deleted row this line throws.
                Return CType(Me(Me.tableTable12.IDColumn),Integer)
            End Get
            Set
                ' Writing through the DataRow indexer checks the value against the column. Outside
                ' BeginEdit the write commits at once and raises the table's RowChanging and
                ' RowChanged with action Change, which reaches the typed events above.
                Me(Me.tableTable12.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HousingID is the first guarded getter. With the cell holding 7 the getter returns 7.
        ''' With DBNull, the CType conversion throws InvalidCastException, which the Catch below
        ''' handles.
        ''' </summary>
        Public Property HousingID() As Integer
            Get
                ' The Try wraps only the read and conversion. Exceptions of other types, such as
                ' the one raised when reading a deleted row, pass through unwrapped.
                Try 
                    Return CType(Me(Me.tableTable12.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The Japanese message says the value is DBNull and cannot be retrieved. The
                    ' caught InvalidCastException is kept as the inner exception, so the
                    ' conversion failure stays visible to whoever logs it.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' An Integer property cannot carry DBNull, so this setter can only store a number.
                ' To clear the cell, write DBNull.Value through the row indexer instead.
                Me(Me.tableTable12.HousingIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OwnerKana starts the owner group of String columns, each following the HousingID pattern
        ''' with a String conversion. An empty string "" is a real value and is returned as is,
        ''' while DBNull throws.
        ''' </summary>
        Public Property OwnerKana() As String
            Get
                Try 
                    ' CType of DBNull to String fails with InvalidCastException in the VB
                    ' conversion routine, and the Catch relies on that failure to detect a missing
                    ' value.
                    Return CType(Me(Me.tableTable12.OwnerKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The property accepts a string of any length. If the column sets MaxLength, the
                ' DataRow write enforces it and throws ArgumentException for a longer string.
                Me(Me.tableTable12.OwnerKanaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OwnerName has its own column, and nothing here ties it to OwnerKana, so callers must
        ''' keep the two consistent themselves.
        ''' </summary>
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.OwnerNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A column that has never been written holds its DefaultValue, which is DBNull unless the
        ''' column defines another. Reading OwnerMail on a row where only OwnerName was set
        ''' therefore throws StrongTypingException.
        ''' </summary>
        Public Property OwnerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.OwnerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.OwnerMailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OwnerAddress1 and OwnerAddress2 are separate cells, and one can hold text while the
        ''' other holds DBNull. A caller joining them into one address must check each for DBNull
        ''' first.
        ''' </summary>
        Public Property OwnerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.OwnerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.OwnerAddress1Column) = value
            End Set
        End Property
        
        Public Property OwnerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.OwnerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.OwnerAddress2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OwnerTel is held as a String, so a value with a leading zero such as "0123" keeps that
        ''' zero, which an Integer column would drop.
        ''' </summary>
        Public Property OwnerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.OwnerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.OwnerTelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreQuolification starts the Repre group, which uses the same String pattern over its
        ''' own columns. The property name has to match the table's RepreQuolificationColumn member
        ''' it reads from.
        ''' </summary>
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreQuolificationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreRegist1 and RepreNum1 pair with RepreRegist2 and RepreNum2 further down. All four
        ''' are separate cells, so setting the first pair leaves the second pair unchanged.
        ''' </summary>
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreNum1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every guarded getter, RepreName throws for DBNull rather than returning Nothing.
        ''' Code that may meet empty cells should test DataRow.IsNull with the column before
        ''' reading.
        ''' </summary>
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreOffice and RepreOfficeName are distinct columns, and writing one does not change
        ''' the other.
        ''' </summary>
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreRegist2Column) = value
            End Set
        End Property
        
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreMail follows the same pattern. The value is stored exactly as given, with no format
        ''' check on the way in.
        ''' </summary>
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreMailColumn) = value
            End Set
        End Property
        
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreAddress1Column) = value
            End Set
        End Property
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreAddress2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreTel closes the Repre group. The Designer blocks that follow repeat its column set
        ''' and add a Books column.
        ''' </summary>
        Public Property RepreTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.RepreTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.RepreTelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer1Quolification opens the first designer block, which has the Repre columns plus
        ''' Designer1Books. The Designer2 and Designer3 properties repeat this layout over their own
        ''' columns, so copying one designer into another means assigning each property separately.
        ''' </summary>
        Public Property Designer1Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer1Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer1Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1Num1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer1Name reads only the Designer1 column. A Designer1 value never falls back to the
        ''' Repre or Owner cells of the same row.
        ''' </summary>
        Public Property Designer1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1NameColumn) = value
            End Set
        End Property
        
        Public Property Designer1Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer1Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer1Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1Num2Column) = value
            End Set
        End Property
        
        Public Property Designer1OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer1Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1MailColumn) = value
            End Set
        End Property
        
        Public Property Designer1Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1Address1Column) = value
            End Set
        End Property
        
        Public Property Designer1Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1Address2Column) = value
            End Set
        End Property
        
        Public Property Designer1Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1TelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer1Books has no Repre counterpart. Like the other columns it is a String, so any
        ''' count stored in it comes back as text that the caller must parse.
        ''' </summary>
        Public Property Designer1Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer1BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer1BooksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer2Quolification opens the second designer block. Its getters throw independently
        ''' of Designer1's, so on a row with only Designer1 filled in, every Designer2 getter throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Designer2Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer2Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer2Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2Num1Column) = value
            End Set
        End Property
        
        Public Property Designer2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2NameColumn) = value
            End Set
        End Property
        
        Public Property Designer2Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer2Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer2Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2Num2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer2OfficeName stays distinct from Designer2Office, just as in the Repre and
        ''' Designer1 groups.
        ''' </summary>
        Public Property Designer2OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer2Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2MailColumn) = value
            End Set
        End Property
        
        Public Property Designer2Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2Address1Column) = value
            End Set
        End Property
        
        Public Property Designer2Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2Address2Column) = value
            End Set
        End Property
        
        Public Property Designer2Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2TelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer2Books closes the second block. Outside BeginEdit and EndEdit each setter
        ''' commits on its own, so filling a whole designer block fires RowChanging and RowChanged
        ''' once per property.
        ''' </summary>
        Public Property Designer2Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer2BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer2BooksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer3Quolification opens the third designer block with the same guarded getter and
        ''' direct setter.
        ''' </summary>
        Public Property Designer3Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer3QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable12.Designer3QuolificationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Designer3Regist1 reads its own column. Checking the cell with DataRow.IsNull before
        ''' reading avoids the StrongTypingException that DBNull would cause.
        ''' </summary>
        Public Property Designer3Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable12.Designer3Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' This write passes through the DataRow indexer like the others, so it fires the
                ' typed Table12RowChanging and Table12RowChanged events when a handler is
                ' attached.
                Me(Me.tableTable12.Designer3Regist1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
