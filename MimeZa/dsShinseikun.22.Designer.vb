Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table72Row
        Inherits Global.System.Data.DataRow
        
        Public Property SiteAreaRatio2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaRatio2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaRatio2Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaRatio3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaRatio3Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaRatio4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaRatio4Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaCapacityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaCapacityColumn) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaRatioColumn) = value
            End Set
        End Property
        
        Public Property SiteAreaNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.SiteAreaNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.SiteAreaNoteColumn) = value
            End Set
        End Property
        
        Public Property MainUseClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.MainUseClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.MainUseClassColumn) = value
            End Set
        End Property
        
        Public Property MainUseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.MainUseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.MainUseNameColumn) = value
            End Set
        End Property
        
        Public Property ConstClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable72.ConstClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.ConstClassColumn) = value
            End Set
        End Property
        
        Public Property ConstAreaArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.ConstAreaArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.ConstAreaArea1Column) = value
            End Set
        End Property
        
        Public Property ConstAreaArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.ConstAreaArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.ConstAreaArea2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaAll1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaAll1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaAll1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaAll2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaAll2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaAll2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaUnder1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaUnder1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaUnder1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaUnder2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaUnder2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaUnder2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaCommon1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaCommon1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaCommon1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaCommon2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaCommon2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaCommon2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaGarage1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaGarage1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaGarage1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaGarage2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaGarage2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaGarage2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaResidence1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaResidence1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaResidence1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaResidence2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable72.TotalAreaResidence2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.TotalAreaResidence2Column) = value
            End Set
        End Property
        
        Public Property BuildingNumb() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable72.BuildingNumbColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.BuildingNumbColumn) = value
            End Set
        End Property
        
        Public Property BuildingOther() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable72.BuildingOtherColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.BuildingOtherColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.OtherColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable72.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable72.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable72.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable72.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable72.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable72.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable72.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable72.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0201Null() As Boolean
            Return Me.IsNull(Me.tableTable72.Address0201Column)
        End Function
        
        Public Sub SetAddress0201Null()
            Me(Me.tableTable72.Address0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0202Null() As Boolean
            Return Me.IsNull(Me.tableTable72.Address0202Column)
        End Function
        
        Public Sub SetAddress0202Null()
            Me(Me.tableTable72.Address0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFireNull() As Boolean
            Return Me.IsNull(Me.tableTable72.FireColumn)
        End Function
        
        Public Sub SetFireNull()
            Me(Me.tableTable72.FireColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFire4Null() As Boolean
            Return Me.IsNull(Me.tableTable72.Fire4Column)
        End Function
        
        Public Sub SetFire4Null()
            Me(Me.tableTable72.Fire4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFire4NameNull() As Boolean
            Return Me.IsNull(Me.tableTable72.Fire4NameColumn)
        End Function
        
        Public Sub SetFire4NameNull()
            Me(Me.tableTable72.Fire4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOtherAddressNull() As Boolean
            Return Me.IsNull(Me.tableTable72.OtherAddressColumn)
        End Function
        
        Public Sub SetOtherAddressNull()
            Me(Me.tableTable72.OtherAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLoadWidthNull() As Boolean
            Return Me.IsNull(Me.tableTable72.LoadWidthColumn)
        End Function
        
        Public Sub SetLoadWidthNull()
            Me(Me.tableTable72.LoadWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLoadLengthNull() As Boolean
            Return Me.IsNull(Me.tableTable72.LoadLengthColumn)
        End Function
        
        Public Sub SetLoadLengthNull()
            Me(Me.tableTable72.LoadLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0101Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0101Column)
        End Function
        
        Public Sub SetSiteArea0101Null()
            Me(Me.tableTable72.SiteArea0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0102Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0102Column)
        End Function
        
        Public Sub SetSiteArea0102Null()
            Me(Me.tableTable72.SiteArea0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0103Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0103Column)
        End Function
        
        Public Sub SetSiteArea0103Null()
            Me(Me.tableTable72.SiteArea0103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0104Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0104Column)
        End Function
        
        Public Sub SetSiteArea0104Null()
            Me(Me.tableTable72.SiteArea0104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0201Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0201Column)
        End Function
        
        Public Sub SetSiteArea0201Null()
            Me(Me.tableTable72.SiteArea0201Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0202Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0202Column)
        End Function
        
        Public Sub SetSiteArea0202Null()
            Me(Me.tableTable72.SiteArea0202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0203Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0203Column)
        End Function
        
        Public Sub SetSiteArea0203Null()
            Me(Me.tableTable72.SiteArea0203Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteArea0204Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteArea0204Column)
        End Function
        
        Public Sub SetSiteArea0204Null()
            Me(Me.tableTable72.SiteArea0204Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse01Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaUse01Column)
        End Function
        
        Public Sub SetSiteAreaUse01Null()
            Me(Me.tableTable72.SiteAreaUse01Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse02Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaUse02Column)
        End Function
        
        Public Sub SetSiteAreaUse02Null()
            Me(Me.tableTable72.SiteAreaUse02Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse03Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaUse03Column)
        End Function
        
        Public Sub SetSiteAreaUse03Null()
            Me(Me.tableTable72.SiteAreaUse03Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaUse04Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaUse04Column)
        End Function
        
        Public Sub SetSiteAreaUse04Null()
            Me(Me.tableTable72.SiteAreaUse04Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity1Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaCapacity1Column)
        End Function
        
        Public Sub SetSiteAreaCapacity1Null()
            Me(Me.tableTable72.SiteAreaCapacity1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity2Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaCapacity2Column)
        End Function
        
        Public Sub SetSiteAreaCapacity2Null()
            Me(Me.tableTable72.SiteAreaCapacity2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity3Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaCapacity3Column)
        End Function
        
        Public Sub SetSiteAreaCapacity3Null()
            Me(Me.tableTable72.SiteAreaCapacity3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacity4Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaCapacity4Column)
        End Function
        
        Public Sub SetSiteAreaCapacity4Null()
            Me(Me.tableTable72.SiteAreaCapacity4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatio1Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaRatio1Column)
        End Function
        
        Public Sub SetSiteAreaRatio1Null()
            Me(Me.tableTable72.SiteAreaRatio1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatio2Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaRatio2Column)
        End Function
        
        Public Sub SetSiteAreaRatio2Null()
            Me(Me.tableTable72.SiteAreaRatio2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatio3Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaRatio3Column)
        End Function
        
        Public Sub SetSiteAreaRatio3Null()
            Me(Me.tableTable72.SiteAreaRatio3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatio4Null() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaRatio4Column)
        End Function
        
        Public Sub SetSiteAreaRatio4Null()
            Me(Me.tableTable72.SiteAreaRatio4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaCapacityNull() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaCapacityColumn)
        End Function
        
        Public Sub SetSiteAreaCapacityNull()
            Me(Me.tableTable72.SiteAreaCapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaRatioNull() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaRatioColumn)
        End Function
        
        Public Sub SetSiteAreaRatioNull()
            Me(Me.tableTable72.SiteAreaRatioColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaNoteNull() As Boolean
            Return Me.IsNull(Me.tableTable72.SiteAreaNoteColumn)
        End Function
        
        Public Sub SetSiteAreaNoteNull()
            Me(Me.tableTable72.SiteAreaNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseClassNull() As Boolean
            Return Me.IsNull(Me.tableTable72.MainUseClassColumn)
        End Function
        
        Public Sub SetMainUseClassNull()
            Me(Me.tableTable72.MainUseClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseNameNull() As Boolean
            Return Me.IsNull(Me.tableTable72.MainUseNameColumn)
        End Function
        
        Public Sub SetMainUseNameNull()
            Me(Me.tableTable72.MainUseNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstClassNull() As Boolean
            Return Me.IsNull(Me.tableTable72.ConstClassColumn)
        End Function
        
        Public Sub SetConstClassNull()
            Me(Me.tableTable72.ConstClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAreaArea1Null() As Boolean
            Return Me.IsNull(Me.tableTable72.ConstAreaArea1Column)
        End Function
        
        Public Sub SetConstAreaArea1Null()
            Me(Me.tableTable72.ConstAreaArea1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAreaArea2Null() As Boolean
            Return Me.IsNull(Me.tableTable72.ConstAreaArea2Column)
        End Function
        
    End Class
    
End Class
