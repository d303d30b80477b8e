Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table12_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event _Table12_1RowDeleting As _Table12_1RowChangeEventHandler
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Table12_1RowDeleting(Me, New _Table12_1RowChangeEvent(CType(e.Row,_Table12_1Row), e.Action))
        End Sub
        
        Public Sub Remove_Table12_1Row(ByVal row As _Table12_1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _Table12_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table12_1 As _Table12_1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Table12_1 = CType(Me.Table,_Table12_1DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.table_Table12_1.IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Table12_1.IDColumn) = value
            End Set
        End Property
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property ConstName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstNameColumn) = value
            End Set
        End Property
        
        Public Property ConstRegist() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstRegistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstRegistColumn) = value
            End Set
        End Property
        
        Public Property ConstNum() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstNumColumn) = value
            End Set
        End Property
        
        Public Property ConstOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstOfficeNameColumn) = value
            End Set
        End Property
        
        Public Property ConstMail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstMailColumn) = value
            End Set
        End Property
        
        Public Property ConstAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstAddress1Column) = value
            End Set
        End Property
        
        Public Property ConstAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstAddress2Column) = value
            End Set
        End Property
        
        Public Property ConstTel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.ConstTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.ConstTelColumn) = value
            End Set
        End Property
        
        Public Property SiteAddress11() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SiteAddress11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SiteAddress11Column) = value
            End Set
        End Property
        
        Public Property SiteAddress12() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SiteAddress12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SiteAddress12Column) = value
            End Set
        End Property
        
        Public Property SiteAddress21() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SiteAddress21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SiteAddress21Column) = value
            End Set
        End Property
        
        Public Property SiteAddress22() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SiteAddress22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SiteAddress22Column) = value
            End Set
        End Property
        
        Public Property StructureNumber() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureNumberColumn) = value
            End Set
        End Property
        
        Public Property StructureKind() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureKindColumn) = value
            End Set
        End Property
        
        Public Property StructureKindName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureKindNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureKindNameColumn) = value
            End Set
        End Property
        
        Public Property StructureHeight() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureHeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureHeightColumn) = value
            End Set
        End Property
        
        Public Property StructureStructure() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureStructureColumn) = value
            End Set
        End Property
        
        Public Property StructureConst1() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureConst1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureConst1Column) = value
            End Set
        End Property
        
        Public Property StructureConst2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureConst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureConst2Column) = value
            End Set
        End Property
        
        Public Property StructureOther() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StructureOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StructureOtherColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate01NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate01NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate01YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate01YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Month() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate01MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate01MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Day() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate01DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate01DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate01NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate01NameColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate02NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate02NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate02YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate02YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Month() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate02MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate02MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Day() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate02DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate02DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.SpecDate02NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.SpecDate02NameColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table12_1.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table12_1.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.table_Table12_1.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNameNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstNameColumn)
        End Function
        
        Public Sub SetConstNameNull()
            Me(Me.table_Table12_1.ConstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstRegistNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstRegistColumn)
        End Function
        
        Public Sub SetConstRegistNull()
            Me(Me.table_Table12_1.ConstRegistColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNumNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstNumColumn)
        End Function
        
        Public Sub SetConstNumNull()
            Me(Me.table_Table12_1.ConstNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstOfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstOfficeNameColumn)
        End Function
        
        Public Sub SetConstOfficeNameNull()
            Me(Me.table_Table12_1.ConstOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstMailNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstMailColumn)
        End Function
        
        Public Sub SetConstMailNull()
            Me(Me.table_Table12_1.ConstMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress1Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstAddress1Column)
        End Function
        
        Public Sub SetConstAddress1Null()
            Me(Me.table_Table12_1.ConstAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress2Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstAddress2Column)
        End Function
        
        Public Sub SetConstAddress2Null()
            Me(Me.table_Table12_1.ConstAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstTelNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.ConstTelColumn)
        End Function
        
        Public Sub SetConstTelNull()
            Me(Me.table_Table12_1.ConstTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress11Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.SiteAddress11Column)
        End Function
        
        Public Sub SetSiteAddress11Null()
            Me(Me.table_Table12_1.SiteAddress11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress12Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.SiteAddress12Column)
        End Function
        
        Public Sub SetSiteAddress12Null()
            Me(Me.table_Table12_1.SiteAddress12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress21Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.SiteAddress21Column)
        End Function
        
        Public Sub SetSiteAddress21Null()
            Me(Me.table_Table12_1.SiteAddress21Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress22Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.SiteAddress22Column)
        End Function
        
        Public Sub SetSiteAddress22Null()
            Me(Me.table_Table12_1.SiteAddress22Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureNumberNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureNumberColumn)
        End Function
        
        Public Sub SetStructureNumberNull()
            Me(Me.table_Table12_1.StructureNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureKindNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureKindColumn)
        End Function
        
        Public Sub SetStructureKindNull()
            Me(Me.table_Table12_1.StructureKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureKindNameNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureKindNameColumn)
        End Function
        
        Public Sub SetStructureKindNameNull()
            Me(Me.table_Table12_1.StructureKindNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureHeightNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureHeightColumn)
        End Function
        
        Public Sub SetStructureHeightNull()
            Me(Me.table_Table12_1.StructureHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureStructureNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureStructureColumn)
        End Function
        
        Public Sub SetStructureStructureNull()
            Me(Me.table_Table12_1.StructureStructureColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureConst1Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureConst1Column)
        End Function
        
        Public Sub SetStructureConst1Null()
            Me(Me.table_Table12_1.StructureConst1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureConst2Null() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureConst2Column)
        End Function
        
        Public Sub SetStructureConst2Null()
            Me(Me.table_Table12_1.StructureConst2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureOtherNull() As Boolean
            Return Me.IsNull(Me.table_Table12_1.StructureOtherColumn)
        End Function
        
        Public Sub SetStructureOtherNull()
            Me(Me.table_Table12_1.StructureOtherColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
