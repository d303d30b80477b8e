Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table82_1Row
        Inherits Global.System.Data.DataRow
        
        Public Property Super4Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4TelColumn) = value
            End Set
        End Property
        
        Public Property Super4Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4BooksColumn) = value
            End Set
        End Property
        
        Public Property ConstName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstNameColumn) = value
            End Set
        End Property
        
        Public Property ConstRegist() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstRegistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstRegistColumn) = value
            End Set
        End Property
        
        Public Property ConstNum() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstNumColumn) = value
            End Set
        End Property
        
        Public Property ConstOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property ConstMail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstMailColumn) = value
            End Set
        End Property
        
        Public Property ConstAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstAddress1Column) = value
            End Set
        End Property
        
        Public Property ConstAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstAddress2Column) = value
            End Set
        End Property
        
        Public Property ConstTel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.ConstTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.ConstTelColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.table_Table82_1.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1QuolificationNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1QuolificationColumn)
        End Function
        
        Public Sub SetSuper1QuolificationNull()
            Me(Me.table_Table82_1.Super1QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1Regist1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1Regist1Column)
        End Function
        
        Public Sub SetSuper1Regist1Null()
            Me(Me.table_Table82_1.Super1Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1Num1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1Num1Column)
        End Function
        
        Public Sub SetSuper1Num1Null()
            Me(Me.table_Table82_1.Super1Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1NameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1NameColumn)
        End Function
        
        Public Sub SetSuper1NameNull()
            Me(Me.table_Table82_1.Super1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1OfficeNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1OfficeColumn)
        End Function
        
        Public Sub SetSuper1OfficeNull()
            Me(Me.table_Table82_1.Super1OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1Regist2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1Regist2Column)
        End Function
        
        Public Sub SetSuper1Regist2Null()
            Me(Me.table_Table82_1.Super1Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1Num2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1Num2Column)
        End Function
        
        Public Sub SetSuper1Num2Null()
            Me(Me.table_Table82_1.Super1Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1OfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1OfficeNameColumn)
        End Function
        
        Public Sub SetSuper1OfficeNameNull()
            Me(Me.table_Table82_1.Super1OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1MailNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1MailColumn)
        End Function
        
        Public Sub SetSuper1MailNull()
            Me(Me.table_Table82_1.Super1MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1Address1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1Address1Column)
        End Function
        
        Public Sub SetSuper1Address1Null()
            Me(Me.table_Table82_1.Super1Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1Address2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1Address2Column)
        End Function
        
        Public Sub SetSuper1Address2Null()
            Me(Me.table_Table82_1.Super1Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1TelNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1TelColumn)
        End Function
        
        Public Sub SetSuper1TelNull()
            Me(Me.table_Table82_1.Super1TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper1BooksNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super1BooksColumn)
        End Function
        
        Public Sub SetSuper1BooksNull()
            Me(Me.table_Table82_1.Super1BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2QuolificationNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2QuolificationColumn)
        End Function
        
        Public Sub SetSuper2QuolificationNull()
            Me(Me.table_Table82_1.Super2QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2Regist1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2Regist1Column)
        End Function
        
        Public Sub SetSuper2Regist1Null()
            Me(Me.table_Table82_1.Super2Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2Num1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2Num1Column)
        End Function
        
        Public Sub SetSuper2Num1Null()
            Me(Me.table_Table82_1.Super2Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2NameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2NameColumn)
        End Function
        
        Public Sub SetSuper2NameNull()
            Me(Me.table_Table82_1.Super2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2OfficeNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2OfficeColumn)
        End Function
        
        Public Sub SetSuper2OfficeNull()
            Me(Me.table_Table82_1.Super2OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2Regist2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2Regist2Column)
        End Function
        
        Public Sub SetSuper2Regist2Null()
            Me(Me.table_Table82_1.Super2Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2Num2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2Num2Column)
        End Function
        
        Public Sub SetSuper2Num2Null()
            Me(Me.table_Table82_1.Super2Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2OfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2OfficeNameColumn)
        End Function
        
        Public Sub SetSuper2OfficeNameNull()
            Me(Me.table_Table82_1.Super2OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2MailNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2MailColumn)
        End Function
        
        Public Sub SetSuper2MailNull()
            Me(Me.table_Table82_1.Super2MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2Address1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2Address1Column)
        End Function
        
        Public Sub SetSuper2Address1Null()
            Me(Me.table_Table82_1.Super2Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2Address2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2Address2Column)
        End Function
        
        Public Sub SetSuper2Address2Null()
            Me(Me.table_Table82_1.Super2Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2TelNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2TelColumn)
        End Function
        
        Public Sub SetSuper2TelNull()
            Me(Me.table_Table82_1.Super2TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper2BooksNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super2BooksColumn)
        End Function
        
        Public Sub SetSuper2BooksNull()
            Me(Me.table_Table82_1.Super2BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3QuolificationNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3QuolificationColumn)
        End Function
        
        Public Sub SetSuper3QuolificationNull()
            Me(Me.table_Table82_1.Super3QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Regist1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3Regist1Column)
        End Function
        
        Public Sub SetSuper3Regist1Null()
            Me(Me.table_Table82_1.Super3Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Num1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3Num1Column)
        End Function
        
        Public Sub SetSuper3Num1Null()
            Me(Me.table_Table82_1.Super3Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3NameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3NameColumn)
        End Function
        
        Public Sub SetSuper3NameNull()
            Me(Me.table_Table82_1.Super3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3OfficeNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3OfficeColumn)
        End Function
        
        Public Sub SetSuper3OfficeNull()
            Me(Me.table_Table82_1.Super3OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Regist2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3Regist2Column)
        End Function
        
        Public Sub SetSuper3Regist2Null()
            Me(Me.table_Table82_1.Super3Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Num2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3Num2Column)
        End Function
        
        Public Sub SetSuper3Num2Null()
            Me(Me.table_Table82_1.Super3Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3OfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3OfficeNameColumn)
        End Function
        
        Public Sub SetSuper3OfficeNameNull()
            Me(Me.table_Table82_1.Super3OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3MailNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3MailColumn)
        End Function
        
        Public Sub SetSuper3MailNull()
            Me(Me.table_Table82_1.Super3MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Address1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3Address1Column)
        End Function
        
        Public Sub SetSuper3Address1Null()
            Me(Me.table_Table82_1.Super3Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3Address2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3Address2Column)
        End Function
        
        Public Sub SetSuper3Address2Null()
            Me(Me.table_Table82_1.Super3Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3TelNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3TelColumn)
        End Function
        
        Public Sub SetSuper3TelNull()
            Me(Me.table_Table82_1.Super3TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper3BooksNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super3BooksColumn)
        End Function
        
        Public Sub SetSuper3BooksNull()
            Me(Me.table_Table82_1.Super3BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4QuolificationNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4QuolificationColumn)
        End Function
        
        Public Sub SetSuper4QuolificationNull()
            Me(Me.table_Table82_1.Super4QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Regist1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4Regist1Column)
        End Function
        
        Public Sub SetSuper4Regist1Null()
            Me(Me.table_Table82_1.Super4Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Num1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4Num1Column)
        End Function
        
        Public Sub SetSuper4Num1Null()
            Me(Me.table_Table82_1.Super4Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4NameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4NameColumn)
        End Function
        
        Public Sub SetSuper4NameNull()
            Me(Me.table_Table82_1.Super4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4OfficeNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4OfficeColumn)
        End Function
        
        Public Sub SetSuper4OfficeNull()
            Me(Me.table_Table82_1.Super4OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Regist2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4Regist2Column)
        End Function
        
        Public Sub SetSuper4Regist2Null()
            Me(Me.table_Table82_1.Super4Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Num2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4Num2Column)
        End Function
        
        Public Sub SetSuper4Num2Null()
            Me(Me.table_Table82_1.Super4Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4OfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4OfficeNameColumn)
        End Function
        
        Public Sub SetSuper4OfficeNameNull()
            Me(Me.table_Table82_1.Super4OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4MailNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4MailColumn)
        End Function
        
        Public Sub SetSuper4MailNull()
            Me(Me.table_Table82_1.Super4MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Address1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4Address1Column)
        End Function
        
        Public Sub SetSuper4Address1Null()
            Me(Me.table_Table82_1.Super4Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4Address2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4Address2Column)
        End Function
        
        Public Sub SetSuper4Address2Null()
            Me(Me.table_Table82_1.Super4Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4TelNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4TelColumn)
        End Function
        
        Public Sub SetSuper4TelNull()
            Me(Me.table_Table82_1.Super4TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSuper4BooksNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.Super4BooksColumn)
        End Function
        
        Public Sub SetSuper4BooksNull()
            Me(Me.table_Table82_1.Super4BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstNameColumn)
        End Function
        
        Public Sub SetConstNameNull()
            Me(Me.table_Table82_1.ConstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstRegistNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstRegistColumn)
        End Function
        
        Public Sub SetConstRegistNull()
            Me(Me.table_Table82_1.ConstRegistColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNumNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstNumColumn)
        End Function
        
        Public Sub SetConstNumNull()
            Me(Me.table_Table82_1.ConstNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstOfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstOfficeNameColumn)
        End Function
        
        Public Sub SetConstOfficeNameNull()
            Me(Me.table_Table82_1.ConstOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstMailNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstMailColumn)
        End Function
        
        Public Sub SetConstMailNull()
            Me(Me.table_Table82_1.ConstMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress1Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstAddress1Column)
        End Function
        
        Public Sub SetConstAddress1Null()
            Me(Me.table_Table82_1.ConstAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress2Null() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstAddress2Column)
        End Function
        
        Public Sub SetConstAddress2Null()
            Me(Me.table_Table82_1.ConstAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstTelNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.ConstTelColumn)
        End Function
        
        Public Sub SetConstTelNull()
            Me(Me.table_Table82_1.ConstTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.table_Table82_1.NoteColumn)
        End Function
        
        Public Sub SetNoteNull()
            Me(Me.table_Table82_1.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _Table82_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table82_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table82_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table82_1Row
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
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class Table83DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnAddress0101 As Global.System.Data.DataColumn
        
        Private columnAddress0102 As Global.System.Data.DataColumn
        
        Private columnAddress0201 As Global.System.Data.DataColumn
        
        Private columnAddress0202 As Global.System.Data.DataColumn
        
        Private columnSiteAreaUse As Global.System.Data.DataColumn
        
        Private columnBuildingNumber As Global.System.Data.DataColumn
        
        Private columnBuildingUse As Global.System.Data.DataColumn
        
        Private columnBuildingStructure1 As Global.System.Data.DataColumn
        
        Private columnBuildingStructure2 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer1 As Global.System.Data.DataColumn
        
        Private columnBuildingLayer2 As Global.System.Data.DataColumn
        
        Private columnBuildingFloorArea As Global.System.Data.DataColumn
        
        Private columnBondNumber As Global.System.Data.DataColumn
        
        Private columnBondDateYear As Global.System.Data.DataColumn
        
        Private columnBondDateMonth As Global.System.Data.DataColumn
        
        Private columnBondDateDay As Global.System.Data.DataColumn
        
        Private columnBonderName As Global.System.Data.DataColumn
        
        Private columnStartDateYear As Global.System.Data.DataColumn
        
        Private columnStartDateMonth As Global.System.Data.DataColumn
        
        Private columnStartDateDay As Global.System.Data.DataColumn
        
        Private columnCompletDateYear As Global.System.Data.DataColumn
        
        Private columnCompletDateMonth As Global.System.Data.DataColumn
        
        Private columnCompletDateDay As Global.System.Data.DataColumn
        
        Private columnChangeKind As Global.System.Data.DataColumn
        
        Private columnChangeOutline As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Public Event Table83RowChanging As Table83RowChangeEventHandler
        
        Public Event Table83RowDeleting As Table83RowChangeEventHandler
        
        Public Event Table83RowDeleted As Table83RowChangeEventHandler
        
        Public Event Table83RowChanged As Table83RowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("Table83")
            Me.InitClass
        End Sub
        
    End Class
    
End Class
