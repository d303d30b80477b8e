Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table27Row
        Inherits Global.System.Data.DataRow
        
        Public Property ConstClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.ConstClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.ConstClassColumn) = value
            End Set
        End Property
        
        Public Property MainUseNum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.MainUseNumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.MainUseNumColumn) = value
            End Set
        End Property
        
        Public Property MainUseClass1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.MainUseClass1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.MainUseClass1Column) = value
            End Set
        End Property
        
        Public Property MainUseClass2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.MainUseClass2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.MainUseClass2Column) = value
            End Set
        End Property
        
        Public Property MainUseClass3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.MainUseClass3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.MainUseClass3Column) = value
            End Set
        End Property
        
        Public Property BuildingNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingNum1Column) = value
            End Set
        End Property
        
        Public Property BuildingNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingNum2Column) = value
            End Set
        End Property
        
        Public Property BuildingNum3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingNum3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingNum3Column) = value
            End Set
        End Property
        
        Public Property BuildingUseClass1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingUseClass1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingUseClass1Column) = value
            End Set
        End Property
        
        Public Property BuildingUseClass2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingUseClass2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingUseClass2Column) = value
            End Set
        End Property
        
        Public Property BuildingUseClass3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingUseClass3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingUseClass3Column) = value
            End Set
        End Property
        
        Public Property BuildingUse1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingUse1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingUse1Column) = value
            End Set
        End Property
        
        Public Property BuildingUse2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingUse2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingUse2Column) = value
            End Set
        End Property
        
        Public Property BuildingUse3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingUse3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingUse3Column) = value
            End Set
        End Property
        
        Public Property BuildingStructure1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingStructure1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingStructure1Column) = value
            End Set
        End Property
        
        Public Property BuildingStructure2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingStructure2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingStructure2Column) = value
            End Set
        End Property
        
        Public Property BuildingStructure3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingStructure3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingStructure3Column) = value
            End Set
        End Property
        
        Public Property BuildingFloorArea1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingFloorArea1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingFloorArea1Column) = value
            End Set
        End Property
        
        Public Property BuildingFloorArea2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingFloorArea2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingFloorArea2Column) = value
            End Set
        End Property
        
        Public Property BuildingFloorArea3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingFloorArea3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingFloorArea3Column) = value
            End Set
        End Property
        
        Public Property BuildingConstExpense1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingConstExpense1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingConstExpense1Column) = value
            End Set
        End Property
        
        Public Property BuildingConstExpense2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingConstExpense2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingConstExpense2Column) = value
            End Set
        End Property
        
        Public Property BuildingConstExpense3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingConstExpense3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingConstExpense3Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingLayer1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingLayer1Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingLayer2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingLayer2Column) = value
            End Set
        End Property
        
        Public Property BuildingLayer3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingLayer3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingLayer3Column) = value
            End Set
        End Property
        
        Public Property BuildingLayerUnder1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingLayerUnder1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingLayerUnder1Column) = value
            End Set
        End Property
        
        Public Property BuildingLayerUnder2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingLayerUnder2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingLayerUnder2Column) = value
            End Set
        End Property
        
        Public Property BuildingLayerUnder3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingLayerUnder3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingLayerUnder3Column) = value
            End Set
        End Property
        
        Public Property BuildingSiteArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable27.BuildingSiteAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable27.BuildingSiteAreaColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable27.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable27.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerClassNull() As Boolean
            Return Me.IsNull(Me.tableTable27.OwnerClassColumn)
        End Function
        
        Public Sub SetOwnerClassNull()
            Me(Me.tableTable27.OwnerClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerTypeNull() As Boolean
            Return Me.IsNull(Me.tableTable27.OwnerTypeColumn)
        End Function
        
        Public Sub SetOwnerTypeNull()
            Me(Me.tableTable27.OwnerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerCapitalNull() As Boolean
            Return Me.IsNull(Me.tableTable27.OwnerCapitalColumn)
        End Function
        
        Public Sub SetOwnerCapitalNull()
            Me(Me.tableTable27.OwnerCapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable27.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable27.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable27.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable27.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCityPlanNull() As Boolean
            Return Me.IsNull(Me.tableTable27.CityPlanColumn)
        End Function
        
        Public Sub SetCityPlanNull()
            Me(Me.tableTable27.CityPlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable27.StartDateYearColumn)
        End Function
        
        Public Sub SetStartDateYearNull()
            Me(Me.tableTable27.StartDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable27.StartDateMonthColumn)
        End Function
        
        Public Sub SetStartDateMonthNull()
            Me(Me.tableTable27.StartDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable27.StartDateDayColumn)
        End Function
        
        Public Sub SetStartDateDayNull()
            Me(Me.tableTable27.StartDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable27.CompletDateYearColumn)
        End Function
        
        Public Sub SetCompletDateYearNull()
            Me(Me.tableTable27.CompletDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable27.CompletDateMonthColumn)
        End Function
        
        Public Sub SetCompletDateMonthNull()
            Me(Me.tableTable27.CompletDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable27.CompletDateDayColumn)
        End Function
        
        Public Sub SetCompletDateDayNull()
            Me(Me.tableTable27.CompletDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPeriodYearNull() As Boolean
            Return Me.IsNull(Me.tableTable27.PeriodYearColumn)
        End Function
        
        Public Sub SetPeriodYearNull()
            Me(Me.tableTable27.PeriodYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPeriodMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable27.PeriodMonthColumn)
        End Function
        
        Public Sub SetPeriodMonthNull()
            Me(Me.tableTable27.PeriodMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstClassNull() As Boolean
            Return Me.IsNull(Me.tableTable27.ConstClassColumn)
        End Function
        
        Public Sub SetConstClassNull()
            Me(Me.tableTable27.ConstClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseNumNull() As Boolean
            Return Me.IsNull(Me.tableTable27.MainUseNumColumn)
        End Function
        
        Public Sub SetMainUseNumNull()
            Me(Me.tableTable27.MainUseNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseClass1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.MainUseClass1Column)
        End Function
        
        Public Sub SetMainUseClass1Null()
            Me(Me.tableTable27.MainUseClass1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseClass2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.MainUseClass2Column)
        End Function
        
        Public Sub SetMainUseClass2Null()
            Me(Me.tableTable27.MainUseClass2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMainUseClass3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.MainUseClass3Column)
        End Function
        
        Public Sub SetMainUseClass3Null()
            Me(Me.tableTable27.MainUseClass3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingNum1Column)
        End Function
        
        Public Sub SetBuildingNum1Null()
            Me(Me.tableTable27.BuildingNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingNum2Column)
        End Function
        
        Public Sub SetBuildingNum2Null()
            Me(Me.tableTable27.BuildingNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingNum3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingNum3Column)
        End Function
        
        Public Sub SetBuildingNum3Null()
            Me(Me.tableTable27.BuildingNum3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingUseClass1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingUseClass1Column)
        End Function
        
        Public Sub SetBuildingUseClass1Null()
            Me(Me.tableTable27.BuildingUseClass1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingUseClass2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingUseClass2Column)
        End Function
        
        Public Sub SetBuildingUseClass2Null()
            Me(Me.tableTable27.BuildingUseClass2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingUseClass3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingUseClass3Column)
        End Function
        
        Public Sub SetBuildingUseClass3Null()
            Me(Me.tableTable27.BuildingUseClass3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingUse1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingUse1Column)
        End Function
        
        Public Sub SetBuildingUse1Null()
            Me(Me.tableTable27.BuildingUse1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingUse2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingUse2Column)
        End Function
        
        Public Sub SetBuildingUse2Null()
            Me(Me.tableTable27.BuildingUse2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingUse3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingUse3Column)
        End Function
        
        Public Sub SetBuildingUse3Null()
            Me(Me.tableTable27.BuildingUse3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingStructure1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingStructure1Column)
        End Function
        
        Public Sub SetBuildingStructure1Null()
            Me(Me.tableTable27.BuildingStructure1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingStructure2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingStructure2Column)
        End Function
        
        Public Sub SetBuildingStructure2Null()
            Me(Me.tableTable27.BuildingStructure2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingStructure3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingStructure3Column)
        End Function
        
        Public Sub SetBuildingStructure3Null()
            Me(Me.tableTable27.BuildingStructure3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingFloorArea1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingFloorArea1Column)
        End Function
        
        Public Sub SetBuildingFloorArea1Null()
            Me(Me.tableTable27.BuildingFloorArea1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingFloorArea2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingFloorArea2Column)
        End Function
        
        Public Sub SetBuildingFloorArea2Null()
            Me(Me.tableTable27.BuildingFloorArea2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingFloorArea3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingFloorArea3Column)
        End Function
        
        Public Sub SetBuildingFloorArea3Null()
            Me(Me.tableTable27.BuildingFloorArea3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingConstExpense1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingConstExpense1Column)
        End Function
        
        Public Sub SetBuildingConstExpense1Null()
            Me(Me.tableTable27.BuildingConstExpense1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingConstExpense2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingConstExpense2Column)
        End Function
        
        Public Sub SetBuildingConstExpense2Null()
            Me(Me.tableTable27.BuildingConstExpense2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingConstExpense3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingConstExpense3Column)
        End Function
        
        Public Sub SetBuildingConstExpense3Null()
            Me(Me.tableTable27.BuildingConstExpense3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingLayer1Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingLayer1Column)
        End Function
        
        Public Sub SetBuildingLayer1Null()
            Me(Me.tableTable27.BuildingLayer1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingLayer2Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingLayer2Column)
        End Function
        
        Public Sub SetBuildingLayer2Null()
            Me(Me.tableTable27.BuildingLayer2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingLayer3Null() As Boolean
            Return Me.IsNull(Me.tableTable27.BuildingLayer3Column)
        End Function
        
    End Class
    
End Class
