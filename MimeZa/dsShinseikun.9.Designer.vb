Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table14_1Row
        Inherits Global.System.Data.DataRow
        
        Public Property StructureClassName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureClassNameColumn) = value
            End Set
        End Property
        
        Public Property StructureHeight() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureHeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureHeightColumn) = value
            End Set
        End Property
        
        Public Property StructureConst1() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureConst1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureConst1Column) = value
            End Set
        End Property
        
        Public Property StructureConst2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureConst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureConst2Column) = value
            End Set
        End Property
        
        Public Property StructureArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureArea1Column) = value
            End Set
        End Property
        
        Public Property StructureArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureArea2Column) = value
            End Set
        End Property
        
        Public Property StructureNum1() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureNum1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureNum1Column) = value
            End Set
        End Property
        
        Public Property StructureNum2() As Short
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureNum2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureNum2Column) = value
            End Set
        End Property
        
        Public Property StructureOther() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StructureOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StructureOtherColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate01NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate01NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate01YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate01YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Month() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate01MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate01MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Day() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate01DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate01DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate01NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate01NameColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate02NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate02NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Year() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate02YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate02YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Month() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate02MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate02MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Day() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate02DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate02DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.SpecDate02NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.SpecDate02NameColumn) = value
            End Set
        End Property
        
        Public Property Permission() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table14_1.PermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table14_1.PermissionColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.table_Table14_1.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNameNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstNameColumn)
        End Function
        
        Public Sub SetConstNameNull()
            Me(Me.table_Table14_1.ConstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstRegistNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstRegistColumn)
        End Function
        
        Public Sub SetConstRegistNull()
            Me(Me.table_Table14_1.ConstRegistColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstNumNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstNumColumn)
        End Function
        
        Public Sub SetConstNumNull()
            Me(Me.table_Table14_1.ConstNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstOfficeNameNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstOfficeNameColumn)
        End Function
        
        Public Sub SetConstOfficeNameNull()
            Me(Me.table_Table14_1.ConstOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstMailNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstMailColumn)
        End Function
        
        Public Sub SetConstMailNull()
            Me(Me.table_Table14_1.ConstMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress1Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstAddress1Column)
        End Function
        
        Public Sub SetConstAddress1Null()
            Me(Me.table_Table14_1.ConstAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAddress2Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstAddress2Column)
        End Function
        
        Public Sub SetConstAddress2Null()
            Me(Me.table_Table14_1.ConstAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstTelNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.ConstTelColumn)
        End Function
        
        Public Sub SetConstTelNull()
            Me(Me.table_Table14_1.ConstTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress11Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SiteAddress11Column)
        End Function
        
        Public Sub SetSiteAddress11Null()
            Me(Me.table_Table14_1.SiteAddress11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress12Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SiteAddress12Column)
        End Function
        
        Public Sub SetSiteAddress12Null()
            Me(Me.table_Table14_1.SiteAddress12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress21Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SiteAddress21Column)
        End Function
        
        Public Sub SetSiteAddress21Null()
            Me(Me.table_Table14_1.SiteAddress21Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAddress22Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SiteAddress22Column)
        End Function
        
        Public Sub SetSiteAddress22Null()
            Me(Me.table_Table14_1.SiteAddress22Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUseNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SiteAreaUseColumn)
        End Function
        
        Public Sub SetSiteAreaUseNull()
            Me(Me.table_Table14_1.SiteAreaUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaOtherAddressNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SiteAreaOtherAddressColumn)
        End Function
        
        Public Sub SetSiteAreaOtherAddressNull()
            Me(Me.table_Table14_1.SiteAreaOtherAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureClassNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureClassColumn)
        End Function
        
        Public Sub SetStructureClassNull()
            Me(Me.table_Table14_1.StructureClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureClassNameNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureClassNameColumn)
        End Function
        
        Public Sub SetStructureClassNameNull()
            Me(Me.table_Table14_1.StructureClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureHeightNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureHeightColumn)
        End Function
        
        Public Sub SetStructureHeightNull()
            Me(Me.table_Table14_1.StructureHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureConst1Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureConst1Column)
        End Function
        
        Public Sub SetStructureConst1Null()
            Me(Me.table_Table14_1.StructureConst1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureConst2Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureConst2Column)
        End Function
        
        Public Sub SetStructureConst2Null()
            Me(Me.table_Table14_1.StructureConst2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureArea1Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureArea1Column)
        End Function
        
        Public Sub SetStructureArea1Null()
            Me(Me.table_Table14_1.StructureArea1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureArea2Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureArea2Column)
        End Function
        
        Public Sub SetStructureArea2Null()
            Me(Me.table_Table14_1.StructureArea2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureNum1Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureNum1Column)
        End Function
        
        Public Sub SetStructureNum1Null()
            Me(Me.table_Table14_1.StructureNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureNum2Null() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureNum2Column)
        End Function
        
        Public Sub SetStructureNum2Null()
            Me(Me.table_Table14_1.StructureNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructureOtherNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StructureOtherColumn)
        End Function
        
        Public Sub SetStructureOtherNull()
            Me(Me.table_Table14_1.StructureOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateYearNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StartDateYearColumn)
        End Function
        
        Public Sub SetStartDateYearNull()
            Me(Me.table_Table14_1.StartDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateMonthNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StartDateMonthColumn)
        End Function
        
        Public Sub SetStartDateMonthNull()
            Me(Me.table_Table14_1.StartDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateDayNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.StartDateDayColumn)
        End Function
        
        Public Sub SetStartDateDayNull()
            Me(Me.table_Table14_1.StartDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateYearNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.CompletDateYearColumn)
        End Function
        
        Public Sub SetCompletDateYearNull()
            Me(Me.table_Table14_1.CompletDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateMonthNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.CompletDateMonthColumn)
        End Function
        
        Public Sub SetCompletDateMonthNull()
            Me(Me.table_Table14_1.CompletDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateDayNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.CompletDateDayColumn)
        End Function
        
        Public Sub SetCompletDateDayNull()
            Me(Me.table_Table14_1.CompletDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate01NumNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate01NumColumn)
        End Function
        
        Public Sub SetSpecDate01NumNull()
            Me(Me.table_Table14_1.SpecDate01NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate01YearNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate01YearColumn)
        End Function
        
        Public Sub SetSpecDate01YearNull()
            Me(Me.table_Table14_1.SpecDate01YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate01MonthNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate01MonthColumn)
        End Function
        
        Public Sub SetSpecDate01MonthNull()
            Me(Me.table_Table14_1.SpecDate01MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate01DayNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate01DayColumn)
        End Function
        
        Public Sub SetSpecDate01DayNull()
            Me(Me.table_Table14_1.SpecDate01DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate01NameNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate01NameColumn)
        End Function
        
        Public Sub SetSpecDate01NameNull()
            Me(Me.table_Table14_1.SpecDate01NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate02NumNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate02NumColumn)
        End Function
        
        Public Sub SetSpecDate02NumNull()
            Me(Me.table_Table14_1.SpecDate02NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate02YearNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate02YearColumn)
        End Function
        
        Public Sub SetSpecDate02YearNull()
            Me(Me.table_Table14_1.SpecDate02YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate02MonthNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate02MonthColumn)
        End Function
        
        Public Sub SetSpecDate02MonthNull()
            Me(Me.table_Table14_1.SpecDate02MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate02DayNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate02DayColumn)
        End Function
        
        Public Sub SetSpecDate02DayNull()
            Me(Me.table_Table14_1.SpecDate02DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSpecDate02NameNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.SpecDate02NameColumn)
        End Function
        
        Public Sub SetSpecDate02NameNull()
            Me(Me.table_Table14_1.SpecDate02NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPermissionNull() As Boolean
            Return Me.IsNull(Me.table_Table14_1.PermissionColumn)
        End Function
        
        Public Sub SetPermissionNull()
            Me(Me.table_Table14_1.PermissionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _Table14_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Table14_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As _Table14_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _Table14_1Row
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
    Partial Public Class Table51DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        '''<summary>
        '''Table51の行が削除されるときに発生します。
        '''</summary>
        Public Event Table51RowDeleting As Table51RowChangeEventHandler
        
        '''<summary>
        '''Table51の行が削除されたときに発生します。
        '''</summary>
        Public Event Table51RowDeleted As Table51RowChangeEventHandler
        
        '''<summary>
        '''Table51の行が変更されているときに発生します。
        '''</summary>
        Public Event Table51RowChanging As Table51RowChangeEventHandler
        
        '''<summary>
        '''Table51の行が変更されたときに発生します。
        '''</summary>
        Public Event Table51RowChanged As Table51RowChangeEventHandler
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnHousingID As Global.System.Data.DataColumn
        
        Private columnPassesYear As Global.System.Data.DataColumn
        
        Private columnPassesMonth As Global.System.Data.DataColumn
        
        Private columnPassesDay As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnConstMail As Global.System.Data.DataColumn
        
        Private columnConstAddress1 As Global.System.Data.DataColumn
        
        Private columnConstAddress2 As Global.System.Data.DataColumn
        
        Private columnConstName As Global.System.Data.DataColumn
        
        Private columnConstTel As Global.System.Data.DataColumn
        
    End Class
    
End Class
