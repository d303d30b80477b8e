Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table71DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Table71RowChangedEvent) Is Nothing) Then
                RaiseEvent Table71RowChanged(Me, New Table71RowChangeEvent(CType(e.Row,Table71Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Table71RowChangingEvent) Is Nothing) Then
                RaiseEvent Table71RowChanging(Me, New Table71RowChangeEvent(CType(e.Row,Table71Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Table71RowDeletedEvent) Is Nothing) Then
                RaiseEvent Table71RowDeleted(Me, New Table71RowChangeEvent(CType(e.Row,Table71Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Table71RowDeletingEvent) Is Nothing) Then
                RaiseEvent Table71RowDeleting(Me, New Table71RowChangeEvent(CType(e.Row,Table71Row), e.Action))
            End If
        End Sub
        
        Public Sub RemoveTable71Row(ByVal row As Table71Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class Table71Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable71 As Table71DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable71 = CType(Me.Table,Table71DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable71.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable71.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable71.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Law10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.Law10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.Law10Column) = value
            End Set
        End Property
        
        Public Property Law11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.Law11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.Law11Column) = value
            End Set
        End Property
        
        Public Property Law20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.Law20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.Law20Column) = value
            End Set
        End Property
        
        Public Property Law21() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.Law21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.Law21Column) = value
            End Set
        End Property
        
        Public Property Law30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.Law30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.Law30Column) = value
            End Set
        End Property
        
        Public Property Director() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DirectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DirectorColumn) = value
            End Set
        End Property
        
        Public Property PassesYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.PassesYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.PassesYearColumn) = value
            End Set
        End Property
        
        Public Property PassesMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.PassesMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.PassesMonthColumn) = value
            End Set
        End Property
        
        Public Property PassesDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.PassesDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.PassesDayColumn) = value
            End Set
        End Property
        
        Public Property Applicant() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantColumn) = value
            End Set
        End Property
        
        Public Property Applicant2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.Applicant2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.Applicant2Column) = value
            End Set
        End Property
        
        Public Property ApplicantKana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantKanaColumn) = value
            End Set
        End Property
        
        Public Property ApplicantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantNameColumn) = value
            End Set
        End Property
        
        Public Property ApplicantMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantMailColumn) = value
            End Set
        End Property
        
        Public Property ApplicantAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantAddress1Column) = value
            End Set
        End Property
        
        Public Property ApplicantAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantAddress2Column) = value
            End Set
        End Property
        
        Public Property ApplicantTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.ApplicantTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.ApplicantTelColumn) = value
            End Set
        End Property
        
        Public Property DesignerQuolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerQuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerQuolificationColumn) = value
            End Set
        End Property
        
        Public Property DesignerRegist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerRegist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerRegist1Column) = value
            End Set
        End Property
        
        Public Property DesignerNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerNum1Column) = value
            End Set
        End Property
        
        Public Property DesignerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerNameColumn) = value
            End Set
        End Property
        
        Public Property DesignerOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerOfficeColumn) = value
            End Set
        End Property
        
        Public Property DesignerRegist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerRegist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerRegist2Column) = value
            End Set
        End Property
        
        Public Property DesignerNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerNum2Column) = value
            End Set
        End Property
        
        Public Property DesignerOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property DesignerMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerMailColumn) = value
            End Set
        End Property
        
        Public Property DesignerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerAddress1Column) = value
            End Set
        End Property
        
        Public Property DesignerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerAddress2Column) = value
            End Set
        End Property
        
        Public Property DesignerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable71.DesignerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable71.DesignerTelColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable71.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable71.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLaw10Null() As Boolean
            Return Me.IsNull(Me.tableTable71.Law10Column)
        End Function
        
        Public Sub SetLaw10Null()
            Me(Me.tableTable71.Law10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLaw11Null() As Boolean
            Return Me.IsNull(Me.tableTable71.Law11Column)
        End Function
        
        Public Sub SetLaw11Null()
            Me(Me.tableTable71.Law11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLaw20Null() As Boolean
            Return Me.IsNull(Me.tableTable71.Law20Column)
        End Function
        
        Public Sub SetLaw20Null()
            Me(Me.tableTable71.Law20Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLaw21Null() As Boolean
            Return Me.IsNull(Me.tableTable71.Law21Column)
        End Function
        
        Public Sub SetLaw21Null()
            Me(Me.tableTable71.Law21Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLaw30Null() As Boolean
            Return Me.IsNull(Me.tableTable71.Law30Column)
        End Function
        
        Public Sub SetLaw30Null()
            Me(Me.tableTable71.Law30Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DirectorColumn)
        End Function
        
        Public Sub SetDirectorNull()
            Me(Me.tableTable71.DirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPassesYearNull() As Boolean
            Return Me.IsNull(Me.tableTable71.PassesYearColumn)
        End Function
        
        Public Sub SetPassesYearNull()
            Me(Me.tableTable71.PassesYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPassesMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable71.PassesMonthColumn)
        End Function
        
        Public Sub SetPassesMonthNull()
            Me(Me.tableTable71.PassesMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPassesDayNull() As Boolean
            Return Me.IsNull(Me.tableTable71.PassesDayColumn)
        End Function
        
        Public Sub SetPassesDayNull()
            Me(Me.tableTable71.PassesDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantNull() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantColumn)
        End Function
        
        Public Sub SetApplicantNull()
            Me(Me.tableTable71.ApplicantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicant2Null() As Boolean
            Return Me.IsNull(Me.tableTable71.Applicant2Column)
        End Function
        
        Public Sub SetApplicant2Null()
            Me(Me.tableTable71.Applicant2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantKanaColumn)
        End Function
        
        Public Sub SetApplicantKanaNull()
            Me(Me.tableTable71.ApplicantKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantNameNull() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantNameColumn)
        End Function
        
        Public Sub SetApplicantNameNull()
            Me(Me.tableTable71.ApplicantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantMailNull() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantMailColumn)
        End Function
        
        Public Sub SetApplicantMailNull()
            Me(Me.tableTable71.ApplicantMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantAddress1Column)
        End Function
        
        Public Sub SetApplicantAddress1Null()
            Me(Me.tableTable71.ApplicantAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantAddress2Column)
        End Function
        
        Public Sub SetApplicantAddress2Null()
            Me(Me.tableTable71.ApplicantAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantTelNull() As Boolean
            Return Me.IsNull(Me.tableTable71.ApplicantTelColumn)
        End Function
        
        Public Sub SetApplicantTelNull()
            Me(Me.tableTable71.ApplicantTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerQuolificationColumn)
        End Function
        
        Public Sub SetDesignerQuolificationNull()
            Me(Me.tableTable71.DesignerQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerRegist1Column)
        End Function
        
        Public Sub SetDesignerRegist1Null()
            Me(Me.tableTable71.DesignerRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerNum1Column)
        End Function
        
        Public Sub SetDesignerNum1Null()
            Me(Me.tableTable71.DesignerNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerNameColumn)
        End Function
        
        Public Sub SetDesignerNameNull()
            Me(Me.tableTable71.DesignerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerOfficeColumn)
        End Function
        
        Public Sub SetDesignerOfficeNull()
            Me(Me.tableTable71.DesignerOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerRegist2Column)
        End Function
        
        Public Sub SetDesignerRegist2Null()
            Me(Me.tableTable71.DesignerRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerNum2Column)
        End Function
        
        Public Sub SetDesignerNum2Null()
            Me(Me.tableTable71.DesignerNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerOfficeNameColumn)
        End Function
        
        Public Sub SetDesignerOfficeNameNull()
            Me(Me.tableTable71.DesignerOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerMailColumn)
        End Function
        
        Public Sub SetDesignerMailNull()
            Me(Me.tableTable71.DesignerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerAddress1Column)
        End Function
        
        Public Sub SetDesignerAddress1Null()
            Me(Me.tableTable71.DesignerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerAddress2Column)
        End Function
        
        Public Sub SetDesignerAddress2Null()
            Me(Me.tableTable71.DesignerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable71.DesignerTelColumn)
        End Function
        
        Public Sub SetDesignerTelNull()
            Me(Me.tableTable71.DesignerTelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class Table71RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table71Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table71Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table71Row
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
    
End Class
