Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table77Row
        Inherits Global.System.Data.DataRow
        
        Public Property DesignerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerAddress1Column) = value
            End Set
        End Property
        
        Public Property DesignerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerAddress2Column) = value
            End Set
        End Property
        
        Public Property DesignerTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.DesignerTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.DesignerTelColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.Address0102Column) = value
            End Set
        End Property
        
        Public Property Address0201() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.Address0201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.Address0201Column) = value
            End Set
        End Property
        
        Public Property Address0202() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.Address0202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.Address0202Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.SiteAreaUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.SiteAreaUseColumn) = value
            End Set
        End Property
        
        Public Property OtherAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.OtherAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.OtherAddressColumn) = value
            End Set
        End Property
        
        Public Property StructureClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureClassColumn) = value
            End Set
        End Property
        
        Public Property StructureName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureNameColumn) = value
            End Set
        End Property
        
        Public Property StructureHeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureHeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureHeightColumn) = value
            End Set
        End Property
        
        Public Property StructureConst1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureConst1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureConst1Column) = value
            End Set
        End Property
        
        Public Property StructureConst2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureConst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureConst2Column) = value
            End Set
        End Property
        
        Public Property StructureArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureArea1Column) = value
            End Set
        End Property
        
        Public Property StructureArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureArea2Column) = value
            End Set
        End Property
        
        Public Property StructureNum1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureNum1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureNum1Column) = value
            End Set
        End Property
        
        Public Property StructureNum2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureNum2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureNum2Column) = value
            End Set
        End Property
        
        Public Property StructureOther() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StructureOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StructureOtherColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable77.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable77.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable77.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable77.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable77.ApplicantKanaColumn)
        End Function
        
        Public Sub SetApplicantKanaNull()
            Me(Me.tableTable77.ApplicantKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantNameNull() As Boolean
            Return Me.IsNull(Me.tableTable77.ApplicantNameColumn)
        End Function
        
        Public Sub SetApplicantNameNull()
            Me(Me.tableTable77.ApplicantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantMailNull() As Boolean
            Return Me.IsNull(Me.tableTable77.ApplicantMailColumn)
        End Function
        
        Public Sub SetApplicantMailNull()
            Me(Me.tableTable77.ApplicantMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.ApplicantAddress1Column)
        End Function
        
        Public Sub SetApplicantAddress1Null()
            Me(Me.tableTable77.ApplicantAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.ApplicantAddress2Column)
        End Function
        
        Public Sub SetApplicantAddress2Null()
            Me(Me.tableTable77.ApplicantAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsApplicantTelNull() As Boolean
            Return Me.IsNull(Me.tableTable77.ApplicantTelColumn)
        End Function
        
        Public Sub SetApplicantTelNull()
            Me(Me.tableTable77.ApplicantTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerQuolificationColumn)
        End Function
        
        Public Sub SetDesignerQuolificationNull()
            Me(Me.tableTable77.DesignerQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerRegist1Column)
        End Function
        
        Public Sub SetDesignerRegist1Null()
            Me(Me.tableTable77.DesignerRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerNum1Column)
        End Function
        
        Public Sub SetDesignerNum1Null()
            Me(Me.tableTable77.DesignerNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerNameColumn)
        End Function
        
        Public Sub SetDesignerNameNull()
            Me(Me.tableTable77.DesignerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerOfficeColumn)
        End Function
        
        Public Sub SetDesignerOfficeNull()
            Me(Me.tableTable77.DesignerOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerRegist2Column)
        End Function
        
        Public Sub SetDesignerRegist2Null()
            Me(Me.tableTable77.DesignerRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerNum2Column)
        End Function
        
        Public Sub SetDesignerNum2Null()
            Me(Me.tableTable77.DesignerNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerOfficeNameColumn)
        End Function
        
        Public Sub SetDesignerOfficeNameNull()
            Me(Me.tableTable77.DesignerOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerMailColumn)
        End Function
        
        Public Sub SetDesignerMailNull()
            Me(Me.tableTable77.DesignerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerAddress1Column)
        End Function
        
        Public Sub SetDesignerAddress1Null()
            Me(Me.tableTable77.DesignerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerAddress2Column)
        End Function
        
        Public Sub SetDesignerAddress2Null()
            Me(Me.tableTable77.DesignerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesignerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable77.DesignerTelColumn)
        End Function
        
        Public Sub SetDesignerTelNull()
            Me(Me.tableTable77.DesignerTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable77.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable77.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable77.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable77.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0201Null() As Boolean
            Return Me.IsNull(Me.tableTable77.Address0201Column)
        End Function
        
        Public Sub SetAddress0201Null()
            Me(Me.tableTable77.Address0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0202Null() As Boolean
            Return Me.IsNull(Me.tableTable77.Address0202Column)
        End Function
        
        Public Sub SetAddress0202Null()
            Me(Me.tableTable77.Address0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUseNull() As Boolean
            Return Me.IsNull(Me.tableTable77.SiteAreaUseColumn)
        End Function
        
        Public Sub SetSiteAreaUseNull()
            Me(Me.tableTable77.SiteAreaUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOtherAddressNull() As Boolean
            Return Me.IsNull(Me.tableTable77.OtherAddressColumn)
        End Function
        
        Public Sub SetOtherAddressNull()
            Me(Me.tableTable77.OtherAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureClassNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureClassColumn)
        End Function
        
        Public Sub SetStructureClassNull()
            Me(Me.tableTable77.StructureClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureNameNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureNameColumn)
        End Function
        
        Public Sub SetStructureNameNull()
            Me(Me.tableTable77.StructureNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureHeightNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureHeightColumn)
        End Function
        
        Public Sub SetStructureHeightNull()
            Me(Me.tableTable77.StructureHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureConst1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureConst1Column)
        End Function
        
        Public Sub SetStructureConst1Null()
            Me(Me.tableTable77.StructureConst1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureConst2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureConst2Column)
        End Function
        
        Public Sub SetStructureConst2Null()
            Me(Me.tableTable77.StructureConst2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureArea1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureArea1Column)
        End Function
        
        Public Sub SetStructureArea1Null()
            Me(Me.tableTable77.StructureArea1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureArea2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureArea2Column)
        End Function
        
        Public Sub SetStructureArea2Null()
            Me(Me.tableTable77.StructureArea2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureNum1Column)
        End Function
        
        Public Sub SetStructureNum1Null()
            Me(Me.tableTable77.StructureNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureNum2Column)
        End Function
        
        Public Sub SetStructureNum2Null()
            Me(Me.tableTable77.StructureNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureOtherNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StructureOtherColumn)
        End Function
        
        Public Sub SetStructureOtherNull()
            Me(Me.tableTable77.StructureOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StartDateYearColumn)
        End Function
        
        Public Sub SetStartDateYearNull()
            Me(Me.tableTable77.StartDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StartDateMonthColumn)
        End Function
        
        Public Sub SetStartDateMonthNull()
            Me(Me.tableTable77.StartDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable77.StartDateDayColumn)
        End Function
        
        Public Sub SetStartDateDayNull()
            Me(Me.tableTable77.StartDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable77.CompletDateYearColumn)
        End Function
        
        Public Sub SetCompletDateYearNull()
            Me(Me.tableTable77.CompletDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable77.CompletDateMonthColumn)
        End Function
        
        Public Sub SetCompletDateMonthNull()
            Me(Me.tableTable77.CompletDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable77.CompletDateDayColumn)
        End Function
        
        Public Sub SetCompletDateDayNull()
            Me(Me.tableTable77.CompletDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTable77.NoteColumn)
        End Function
        
        Public Sub SetNoteNull()
            Me(Me.tableTable77.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class Table77RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Table77Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Table77Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Table77Row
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
