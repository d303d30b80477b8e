Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table3Row
        Inherits Global.System.Data.DataRow
        
        Public Property BuildingHeight1 As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingHeight1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingHeight1Column) = value
            End Set
        End Property
        
        Public Property BuildingHeight2 As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingHeight2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingHeight2Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer0101 As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingLayer0101Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingLayer0101Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer0102 As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingLayer0102Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingLayer0102Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer0201 As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingLayer0201Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingLayer0201Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer0202 As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingLayer0202Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingLayer0202Column) = value
            End Set
        End Property
        
        Public Property BuildingStructure1 As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingStructure1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingStructure1Column) = value
            End Set
        End Property
        
        Public Property BuildingStructure2 As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingStructure2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingStructure2Column) = value
            End Set
        End Property
        
        Public Property SpecialCase As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecialCaseColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecialCaseColumn) = value
            End Set
        End Property
        
        Public Property SpecialCaseClass As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecialCaseClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecialCaseClassColumn) = value
            End Set
        End Property
        
        Public Property Permission As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.PermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.PermissionColumn) = value
            End Set
        End Property
        
        Public Property Permission2 As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Permission2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Permission2Column) = value
            End Set
        End Property
        
        Public Property StartDateYear As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Num As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate01NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate01NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Year As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate01YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate01YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Month As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate01MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate01MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Day As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate01DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate01DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate01Name As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate01NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate01NameColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Num As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate02NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate02NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Year As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate02YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate02YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Month As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate02MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate02MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Day As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate02DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate02DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate02Name As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate02NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate02NameColumn) = value
            End Set
        End Property
        
        Public Property SpecDate03Num As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate03NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate03NumColumn) = value
            End Set
        End Property
        
        Public Property SpecDate03Year As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate03YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate03YearColumn) = value
            End Set
        End Property
        
        Public Property SpecDate03Month As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate03MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate03MonthColumn) = value
            End Set
        End Property
        
        Public Property SpecDate03Day As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate03DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate03DayColumn) = value
            End Set
        End Property
        
        Public Property SpecDate03Name As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SpecDate03NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SpecDate03NameColumn) = value
            End Set
        End Property
        
        Public Property Other As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.OtherColumn) = value
            End Set
        End Property
        
        Public Property Note As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.NoteColumn) = value
            End Set
        End Property
        
        Public Property Fire4 As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Fire4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Fire4Column) = value
            End Set
        End Property
        
        Public Property Fire4Name As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Fire4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Fire4NameColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable3.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable3.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable3.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable3.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable3.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable3.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0201Null() As Boolean
            Return Me.IsNull(Me.tableTable3.Address0201Column)
        End Function
        
        Public Sub SetAddress0201Null()
            Me(Me.tableTable3.Address0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0202Null() As Boolean
            Return Me.IsNull(Me.tableTable3.Address0202Column)
        End Function
        
        Public Sub SetAddress0202Null()
            Me(Me.tableTable3.Address0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCityPlanNull() As Boolean
            Return Me.IsNull(Me.tableTable3.CityPlanColumn)
        End Function
        
        Public Sub SetCityPlanNull()
            Me(Me.tableTable3.CityPlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFireNull() As Boolean
            Return Me.IsNull(Me.tableTable3.FireColumn)
        End Function
        
        Public Sub SetFireNull()
            Me(Me.tableTable3.FireColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOtherAddressNull() As Boolean
            Return Me.IsNull(Me.tableTable3.OtherAddressColumn)
        End Function
        
        Public Sub SetOtherAddressNull()
            Me(Me.tableTable3.OtherAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLoadWidthNull() As Boolean
            Return Me.IsNull(Me.tableTable3.LoadWidthColumn)
        End Function
        
        Public Sub SetLoadWidthNull()
            Me(Me.tableTable3.LoadWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLoadLengthNull() As Boolean
            Return Me.IsNull(Me.tableTable3.LoadLengthColumn)
        End Function
        
        Public Sub SetLoadLengthNull()
            Me(Me.tableTable3.LoadLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0101Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0101Column)
        End Function
        
        Public Sub SetSiteArea0101Null()
            Me(Me.tableTable3.SiteArea0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0102Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0102Column)
        End Function
        
        Public Sub SetSiteArea0102Null()
            Me(Me.tableTable3.SiteArea0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0103Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0103Column)
        End Function
        
        Public Sub SetSiteArea0103Null()
            Me(Me.tableTable3.SiteArea0103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0104Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0104Column)
        End Function
        
        Public Sub SetSiteArea0104Null()
            Me(Me.tableTable3.SiteArea0104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0201Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0201Column)
        End Function
        
        Public Sub SetSiteArea0201Null()
            Me(Me.tableTable3.SiteArea0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0202Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0202Column)
        End Function
        
        Public Sub SetSiteArea0202Null()
            Me(Me.tableTable3.SiteArea0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0203Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0203Column)
        End Function
        
        Public Sub SetSiteArea0203Null()
            Me(Me.tableTable3.SiteArea0203Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0204Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteArea0204Column)
        End Function
        
        Public Sub SetSiteArea0204Null()
            Me(Me.tableTable3.SiteArea0204Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse01Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaUse01Column)
        End Function
        
        Public Sub SetSiteAreaUse01Null()
            Me(Me.tableTable3.SiteAreaUse01Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse02Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaUse02Column)
        End Function
        
        Public Sub SetSiteAreaUse02Null()
            Me(Me.tableTable3.SiteAreaUse02Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse03Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaUse03Column)
        End Function
        
        Public Sub SetSiteAreaUse03Null()
            Me(Me.tableTable3.SiteAreaUse03Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse04Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaUse04Column)
        End Function
        
        Public Sub SetSiteAreaUse04Null()
            Me(Me.tableTable3.SiteAreaUse04Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity1Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaCapacity1Column)
        End Function
        
        Public Sub SetSiteAreaCapacity1Null()
            Me(Me.tableTable3.SiteAreaCapacity1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity2Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaCapacity2Column)
        End Function
        
        Public Sub SetSiteAreaCapacity2Null()
            Me(Me.tableTable3.SiteAreaCapacity2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity3Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaCapacity3Column)
        End Function
        
        Public Sub SetSiteAreaCapacity3Null()
            Me(Me.tableTable3.SiteAreaCapacity3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity4Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaCapacity4Column)
        End Function
        
        Public Sub SetSiteAreaCapacity4Null()
            Me(Me.tableTable3.SiteAreaCapacity4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatio1Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaRatio1Column)
        End Function
        
        Public Sub SetSiteAreaRatio1Null()
            Me(Me.tableTable3.SiteAreaRatio1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatio2Null() As Boolean
            Return Me.IsNull(Me.tableTable3.SiteAreaRatio2Column)
        End Function
        
    End Class
    
End Class
