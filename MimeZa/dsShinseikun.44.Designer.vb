Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table3Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable3 As Table3DataTable
        
        Public Property HousingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable3.HousingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.HousingIDColumn) = value
            End Set
        End Property
        
        Public Property Address0101() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Address0101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Address0101Column) = value
            End Set
        End Property
        
        Public Property Address0102() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Address0102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Address0102Column) = value
            End Set
        End Property
        
        Public Property Address0201() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Address0201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Address0201Column) = value
            End Set
        End Property
        
        Public Property Address0202() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.Address0202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.Address0202Column) = value
            End Set
        End Property
        
        Public Property CityPlan() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.CityPlanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.CityPlanColumn) = value
            End Set
        End Property
        
        Public Property Fire() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.FireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.FireColumn) = value
            End Set
        End Property
        
        Public Property OtherAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.OtherAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.OtherAddressColumn) = value
            End Set
        End Property
        
        Public Property LoadWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.LoadWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.LoadWidthColumn) = value
            End Set
        End Property
        
        Public Property LoadLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.LoadLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.LoadLengthColumn) = value
            End Set
        End Property
        
        Public Property SiteArea0101() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0101Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0101Column) = value
            End Set
        End Property
        
        Public Property SiteArea0102() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0102Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0102Column) = value
            End Set
        End Property
        
        Public Property SiteArea0103() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0103Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0103Column) = value
            End Set
        End Property
        
        Public Property SiteArea0104() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0104Column) = value
            End Set
        End Property
        
        Public Property SiteArea0201() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0201Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0201Column) = value
            End Set
        End Property
        
        Public Property SiteArea0202() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0202Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0202Column) = value
            End Set
        End Property
        
        Public Property SiteArea0203() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0203Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0203Column) = value
            End Set
        End Property
        
        Public Property SiteArea0204() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteArea0204Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteArea0204Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaUse01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaUse01Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaUse02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaUse02Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaUse03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaUse03Column) = value
            End Set
        End Property
        
        Public Property SiteAreaUse04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaUse04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaUse04Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaCapacity1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaCapacity1Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaCapacity2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaCapacity2Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaCapacity3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaCapacity3Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaCapacity4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaCapacity4Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaRatio1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaRatio1Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaRatio2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaRatio2Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaRatio3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaRatio3Column) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaRatio4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaRatio4Column) = value
            End Set
        End Property
        
        Public Property SiteAreaCapacity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaCapacityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaCapacityColumn) = value
            End Set
        End Property
        
        Public Property SiteAreaRatio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaRatioColumn) = value
            End Set
        End Property
        
        Public Property SiteAreaNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.SiteAreaNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.SiteAreaNoteColumn) = value
            End Set
        End Property
        
        Public Property MainUseClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.MainUseClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.MainUseClassColumn) = value
            End Set
        End Property
        
        Public Property MainUseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable3.MainUseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.MainUseNameColumn) = value
            End Set
        End Property
        
        Public Property ConstClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.ConstClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.ConstClassColumn) = value
            End Set
        End Property
        
        Public Property ConstAreaArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.ConstAreaArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.ConstAreaArea1Column) = value
            End Set
        End Property
        
        Public Property ConstAreaArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.ConstAreaArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.ConstAreaArea2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaAll1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaAll1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaAll1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaAll2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaAll2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaAll2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaUnder1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaUnder1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaUnder1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaUnder2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaUnder2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaUnder2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaCommon1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaCommon1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaCommon1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaCommon2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaCommon2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaCommon2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaGarage1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaGarage1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaGarage1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaGarage2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaGarage2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaGarage2Column) = value
            End Set
        End Property
        
        Public Property TotalAreaResidence1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaResidence1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaResidence1Column) = value
            End Set
        End Property
        
        Public Property TotalAreaResidence2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable3.TotalAreaResidence2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.TotalAreaResidence2Column) = value
            End Set
        End Property
        
        Public Property BuildingNumb() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingNumbColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingNumbColumn) = value
            End Set
        End Property
        
        Public Property BuildingOther() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable3.BuildingOtherColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable3.BuildingOtherColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
