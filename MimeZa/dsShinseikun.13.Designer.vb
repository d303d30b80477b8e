Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table65_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table65_1 As _Table65_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table65_1 = CType(Me.Table,_Table65_1DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.table_Table65_1.IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Table65_1.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property ConstName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstNameColumn) = value
            End Set
        End Property
        
        Public Property ConstRegist() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstRegistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstRegistColumn) = value
            End Set
        End Property
        
        Public Property ConstNum() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstNumColumn) = value
            End Set
        End Property
        
        Public Property ConstOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property ConstMail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstMailColumn) = value
            End Set
        End Property
        
        Public Property ConstAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstAddress1Column) = value
            End Set
        End Property
        
        Public Property ConstAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstAddress2Column) = value
            End Set
        End Property
        
        Public Property ConstTel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ConstTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ConstTelColumn) = value
            End Set
        End Property
        
        Public Property InstallationAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.InstallationAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.InstallationAddress1Column) = value
            End Set
        End Property
        
        Public Property InstallationAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.InstallationAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.InstallationAddress2Column) = value
            End Set
        End Property
        
        Public Property InstallationKana() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.InstallationKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.InstallationKanaColumn) = value
            End Set
        End Property
        
        Public Property InstallationName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.InstallationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.InstallationNameColumn) = value
            End Set
        End Property
        
        Public Property InstallationUse() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.InstallationUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.InstallationUseColumn) = value
            End Set
        End Property
        
        Public Property ElevatorNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorNumberColumn) = value
            End Set
        End Property
        
        Public Property ElevatorKind() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorKindColumn) = value
            End Set
        End Property
        
        Public Property ElevatorUse() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorUseColumn) = value
            End Set
        End Property
        
        Public Property ElevatorLoad() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorLoadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorLoadColumn) = value
            End Set
        End Property
        
        Public Property ElevatorCapacity() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorCapacityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorCapacityColumn) = value
            End Set
        End Property
        
        Public Property ElevatorSpeed() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorSpeedColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorSpeedColumn) = value
            End Set
        End Property
        
        Public Property ElevatorOther() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.ElevatorOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.ElevatorOtherColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate01NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate01NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate01YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate01YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Month() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate01MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate01MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Day() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate01DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate01DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate01NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate01NameColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate02NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate02NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate02YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate02YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Month() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate02MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate02MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Day() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate02DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate02DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.SpecDate02NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.SpecDate02NameColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table65_1.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table65_1.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.table_Table65_1.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNameNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstNameColumn)
        End Function
        
        Public Sub SetConstNameNull()
            Me(Me.table_Table65_1.ConstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstRegistNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstRegistColumn)
        End Function
        
        Public Sub SetConstRegistNull()
            Me(Me.table_Table65_1.ConstRegistColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNumNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstNumColumn)
        End Function
        
        Public Sub SetConstNumNull()
            Me(Me.table_Table65_1.ConstNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstOfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstOfficeNameColumn)
        End Function
        
        Public Sub SetConstOfficeNameNull()
            Me(Me.table_Table65_1.ConstOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstMailNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstMailColumn)
        End Function
        
        Public Sub SetConstMailNull()
            Me(Me.table_Table65_1.ConstMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress1Null() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstAddress1Column)
        End Function
        
        Public Sub SetConstAddress1Null()
            Me(Me.table_Table65_1.ConstAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress2Null() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstAddress2Column)
        End Function
        
        Public Sub SetConstAddress2Null()
            Me(Me.table_Table65_1.ConstAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstTelNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ConstTelColumn)
        End Function
        
        Public Sub SetConstTelNull()
            Me(Me.table_Table65_1.ConstTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationAddress1Null() As Boolean
            Return Me.IsNull(Me.table_Table65_1.InstallationAddress1Column)
        End Function
        
        Public Sub SetInstallationAddress1Null()
            Me(Me.table_Table65_1.InstallationAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationAddress2Null() As Boolean
            Return Me.IsNull(Me.table_Table65_1.InstallationAddress2Column)
        End Function
        
        Public Sub SetInstallationAddress2Null()
            Me(Me.table_Table65_1.InstallationAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationKanaNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.InstallationKanaColumn)
        End Function
        
        Public Sub SetInstallationKanaNull()
            Me(Me.table_Table65_1.InstallationKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationNameNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.InstallationNameColumn)
        End Function
        
        Public Sub SetInstallationNameNull()
            Me(Me.table_Table65_1.InstallationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationUseNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.InstallationUseColumn)
        End Function
        
        Public Sub SetInstallationUseNull()
            Me(Me.table_Table65_1.InstallationUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorNumberNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorNumberColumn)
        End Function
        
        Public Sub SetElevatorNumberNull()
            Me(Me.table_Table65_1.ElevatorNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorKindNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorKindColumn)
        End Function
        
        Public Sub SetElevatorKindNull()
            Me(Me.table_Table65_1.ElevatorKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorUseNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorUseColumn)
        End Function
        
        Public Sub SetElevatorUseNull()
            Me(Me.table_Table65_1.ElevatorUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorLoadNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorLoadColumn)
        End Function
        
        Public Sub SetElevatorLoadNull()
            Me(Me.table_Table65_1.ElevatorLoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorCapacityNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorCapacityColumn)
        End Function
        
        Public Sub SetElevatorCapacityNull()
            Me(Me.table_Table65_1.ElevatorCapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorSpeedNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorSpeedColumn)
        End Function
        
        Public Sub SetElevatorSpeedNull()
            Me(Me.table_Table65_1.ElevatorSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsElevatorOtherNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.ElevatorOtherColumn)
        End Function
        
        Public Sub SetElevatorOtherNull()
            Me(Me.table_Table65_1.ElevatorOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateYearNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.StartDateYearColumn)
        End Function
        
        Public Sub SetStartDateYearNull()
            Me(Me.table_Table65_1.StartDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateMonthNull() As Boolean
            Return Me.IsNull(Me.table_Table65_1.StartDateMonthColumn)
        End Function
        
    End Class
    
End Class
