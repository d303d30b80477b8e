' Gives typed, name-based access to the columns of a single row of the Table54 table inside the
' dsShinseikun data set. Every string property reads its value through the row's own indexer,
' using a column object taken from the one shared tableTable54 reference. It converts that value
' to String and rethrows a failed conversion as StrongTypingException, while each setter writes
' the new value straight back. The Is…Null and Set…Null pairs let callers test for or store DBNull
' without going through that exception. For a column that may hold DBNull, callers should call the
' matching Is…Null before reading the property.
Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table54Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table, which supplies every column object used below (OwnerNameColumn,
        ''' RepreTelColumn and so on). Each accessor and null helper dereferences it, so it must
        ''' refer to the table before any member of the row is used, or the call fails with
        ''' NullReferenceException.
        ''' </summary>
        Private tableTable54 As Table54DataTable
        
        ''' <summary>
        ''' Reading an unset column does not return Nothing or an empty string; it throws. An empty
        ''' string is still a real value, so after OwnerName = "" the getter returns "" and
        ''' IsOwnerNameNull returns False.
        ''' </summary>
        Public Property OwnerName() As String
            Get
                Try 
                    ' CType on the Object from the indexer uses Visual Basic's runtime conversion
                    ' to String. A DBNull value cannot be converted that way and raises
                    ' InvalidCastException, which the Catch turns into the typed exception.
                    Return CType(Me(Me.tableTable54.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message says the value is DBNull and so cannot be retrieved. The caught
                    ' exception is passed as the inner exception, so the original cast failure
                    ' stays in the exception chain.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The value goes through the DataRow indexer, so the table's ColumnChanging and
                ' ColumnChanged events fire and its column constraints apply. Inside BeginEdit the
                ' value stays proposed until EndEdit. The setter itself does no trimming, length
                ' check or null check.
                Me(Me.tableTable54.OwnerNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read and write rules as OwnerName. No format is checked here, so any
        ''' string, including a malformed address, is stored as given.
        ''' </summary>
        Public Property OwnerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.OwnerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.OwnerMailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The owner's address is split across two independent columns, OwnerAddress1 and
        ''' OwnerAddress2. Each can be DBNull on its own, so test them separately with
        ''' IsOwnerAddress1Null and IsOwnerAddress2Null.
        ''' </summary>
        Public Property OwnerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.OwnerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.OwnerAddress1Column) = value
            End Set
        End Property
        
        Public Property OwnerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.OwnerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.OwnerAddress2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String, not a number, so leading zeros and separators survive a round trip
        ''' exactly as written.
        ''' </summary>
        Public Property OwnerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.OwnerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.OwnerTelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Begins the Repre… group, which mirrors the owner fields and adds registration and number
        ''' columns. The property name is used exactly as it stands, and it must match the column
        ''' property on the table.
        ''' </summary>
        Public Property RepreQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreQuolificationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreRegist1 and RepreNum1 form a pair with RepreRegist2 and RepreNum2 further down. The
        ''' four columns are separate, and nothing here ties a set value in one to the others.
        ''' </summary>
        Public Property RepreRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreRegist1Column) = value
            End Set
        End Property
        
        Public Property RepreNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreNum1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Goes through the same DBNull path as the other getters; check IsRepreNameNull first if
        ''' the column may be empty.
        ''' </summary>
        Public Property RepreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RepreOffice and RepreOfficeName are two separate columns. Writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property RepreOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreOfficeColumn) = value
            End Set
        End Property
        
        Public Property RepreRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreRegist2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has a null test and clear pair only if the table defines one. None appears here for this
        ''' column, so reading it when it is DBNull can only be guarded by catching
        ''' StrongTypingException.
        ''' </summary>
        Public Property RepreNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreNum2Column) = value
            End Set
        End Property
        
        Public Property RepreOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreOfficeNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like OwnerMail, this is a plain String column with no validation in the accessor.
        ''' </summary>
        Public Property RepreMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreMailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This second address pair behaves like OwnerAddress1 and OwnerAddress2, with each line
        ''' stored and nulled independently.
        ''' </summary>
        Public Property RepreAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreAddress1Column) = value
            End Set
        End Property
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreAddress2Column) = value
            End Set
        End Property
        
        Public Property RepreTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.RepreTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.RepreTelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bond fields come next. BondNumber is kept as text, so any numeric meaning is up to the
        ''' caller.
        ''' </summary>
        Public Property BondNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.BondNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.BondNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A date is held as three String columns, Year, Month and Day, and is never combined or
        ''' parsed here. Setting BondDateMonth to "13" is stored as written unless a table
        ''' constraint rejects it, and a caller that builds a date must parse all three and handle
        ''' any that are DBNull.
        ''' </summary>
        Public Property BondDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.BondDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.BondDateYearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The month part of the bond date is written on its own. Changing it does not touch
        ''' BondDateYear or BondDateDay.
        ''' </summary>
        Public Property BondDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.BondDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.BondDateMonthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The day part completes the split bond date. It reads and writes the same way as the two
        ''' columns above it.
        ''' </summary>
        Public Property BondDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.BondDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.BondDateDayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Goes through the same conversion and exception path as the other getters; the setter
        ''' writes the string unchanged.
        ''' </summary>
        Public Property BonderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.BonderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.BonderNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address0101, Address0102, Address0201 and Address0202 are four independent String
        ''' columns. Their number suffixes only distinguish the columns, and no code here relates
        ''' them to each other.
        ''' </summary>
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.Address0102Column) = value
            End Set
        End Property
        
        Public Property Address0201() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.Address0201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.Address0201Column) = value
            End Set
        End Property
        
        Public Property Address0202() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.Address0202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.Address0202Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The installation address is also split over two columns, read and written with the same
        ''' DBNull rules.
        ''' </summary>
        Public Property InstallationAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.InstallationAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.InstallationAddress1Column) = value
            End Set
        End Property
        
        Public Property InstallationAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.InstallationAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.InstallationAddress2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InstallationKana and InstallationName are separate columns. Setting one does not fill or
        ''' check the other.
        ''' </summary>
        Public Property InstallationKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.InstallationKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.InstallationKanaColumn) = value
            End Set
        End Property
        
        Public Property InstallationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.InstallationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.InstallationNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named Use and returns a String, so it is used like any other column
        ''' property here.
        ''' </summary>
        Public Property Use() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The start date is split into year, month and day Strings, like the bond date. No
        ''' ordering check against the completion date below is made in this row class.
        ''' </summary>
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.StartDateDayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The completion date uses the CompletDate prefix exactly as written, and its three parts
        ''' are stored separately.
        ''' </summary>
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.CompletDateDayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UsePeriodYear1 through UsePeriodDay1 hold one date and the …2 columns hold another, each
        ''' split into year, month and day. The month properties are spelled with a lowercase m
        ''' (UsePeriodmonth1 and UsePeriodmonth2), and that spelling must match the table's column
        ''' properties.
        ''' </summary>
        Public Property UsePeriodYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UsePeriodYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UsePeriodYear1Column) = value
            End Set
        End Property
        
        Public Property UsePeriodmonth1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UsePeriodmonth1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UsePeriodmonth1Column) = value
            End Set
        End Property
        
        Public Property UsePeriodDay1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UsePeriodDay1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UsePeriodDay1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This second period date is independent of the first; nothing here checks that one comes
        ''' before the other.
        ''' </summary>
        Public Property UsePeriodYear2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UsePeriodYear2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UsePeriodYear2Column) = value
            End Set
        End Property
        
        Public Property UsePeriodmonth2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UsePeriodmonth2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UsePeriodmonth2Column) = value
            End Set
        End Property
        
        Public Property UsePeriodDay2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.UsePeriodDay2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.UsePeriodDay2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text. The getter throws on DBNull in the same way, so an unset value is not the
        ''' same as an empty string.
        ''' </summary>
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.ReasonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works like Reason; use the DBNull test before reading if the column may be unset.
        ''' </summary>
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable54.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable54.NoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wraps DataRow.IsNull for this column. It returns True only when the stored value is
        ''' DBNull, so a row holding "" returns False.
        ''' </summary>
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable54.HousingIDColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Storing it makes IsHousingIDNull
        ''' return True, and it fires the same column-change events as a normal assignment.
        ''' </summary>
        Public Sub SetHousingIDNull()
            Me(Me.tableTable54.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the column reached through _ItemColumn, with the name used as it stands.
        ''' </summary>
        Public Function Is_ItemNull() As Boolean
            Return Me.IsNull(Me.tableTable54._ItemColumn)
        End Function
        
        ''' <summary>
        ''' After this call Is_ItemNull returns True for the row.
        ''' </summary>
        Public Sub Set_ItemNull()
            Me(Me.tableTable54._ItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DBNull test and clear pair is provided for OwnerKana.
        ''' </summary>
        Public Function IsOwnerKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable54.OwnerKanaColumn)
        End Function
        
        ''' <summary>
        ''' Sets OwnerKana back to DBNull. A later non-null assignment through the indexer replaces
        ''' it.
        ''' </summary>
        Public Sub SetOwnerKanaNull()
            Me(Me.tableTable54.OwnerKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading OwnerName. When it returns True, the property getter would
        ''' throw StrongTypingException.
        ''' </summary>
        Public Function IsOwnerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable54.OwnerNameColumn)
        End Function
        
        ''' <summary>
        ''' Clearing with DBNull is the only way to make IsOwnerNameNull return True. Setting
        ''' OwnerName to "" stores an empty but non-null value instead.
        ''' </summary>
        Public Sub SetOwnerNameNull()
            Me(Me.tableTable54.OwnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same check as the other Is…Null functions, applied to OwnerMailColumn.
        ''' </summary>
        Public Function IsOwnerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable54.OwnerMailColumn)
        End Function
        
        Public Sub SetOwnerMailNull()
            Me(Me.tableTable54.OwnerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the first owner address line; OwnerAddress2 has its own test below.
        ''' </summary>
        Public Function IsOwnerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable54.OwnerAddress1Column)
        End Function
        
        ''' <summary>
        ''' Clears only OwnerAddress1 and leaves OwnerAddress2 as it was.
        ''' </summary>
        Public Sub SetOwnerAddress1Null()
            Me(Me.tableTable54.OwnerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable54.OwnerAddress2Column)
        End Function
        
        Public Sub SetOwnerAddress2Null()
            Me(Me.tableTable54.OwnerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller skip the exception when the telephone column is unset.
        ''' </summary>
        Public Function IsOwnerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable54.OwnerTelColumn)
        End Function
        
        Public Sub SetOwnerTelNull()
            Me(Me.tableTable54.OwnerTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the RepreQuolification getter, which throws when this returns True.
        ''' </summary>
        Public Function IsRepreQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable54.RepreQuolificationColumn)
        End Function
        
        Public Sub SetRepreQuolificationNull()
            Me(Me.tableTable54.RepreQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RepreRegist1 and RepreNum1 each have their own test, so either can be set while the
        ''' other is DBNull.
        ''' </summary>
        Public Function IsRepreRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable54.RepreRegist1Column)
        End Function
        
        Public Sub SetRepreRegist1Null()
            Me(Me.tableTable54.RepreRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable54.RepreNum1Column)
        End Function
        
        Public Sub SetRepreNum1Null()
            Me(Me.tableTable54.RepreNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The pattern is the same as for the owner fields: a True result means the RepreName
        ''' getter would throw.
        ''' </summary>
        Public Function IsRepreNameNull() As Boolean
            Return Me.IsNull(Me.tableTable54.RepreNameColumn)
        End Function
        
        Public Sub SetRepreNameNull()
            Me(Me.tableTable54.RepreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RepreOffice has its own DBNull test, separate from RepreOfficeName.
        ''' </summary>
        Public Function IsRepreOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable54.RepreOfficeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to RepreOffice; afterwards IsRepreOfficeNull returns True and reading
        ''' RepreOffice throws StrongTypingException.
        ''' </summary>
        Public Sub SetRepreOfficeNull()
            Me(Me.tableTable54.RepreOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
