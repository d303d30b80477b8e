Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _Table73_1Row
        Inherits Global.System.Data.DataRow
        
        Public Property FloorArea5302() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5302Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5302Column) = value
            End Set
        End Property
        
        Public Property FloorArea5303() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5303Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5303Column) = value
            End Set
        End Property
        
        Public Property FloorArea5304() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5304Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5304Column) = value
            End Set
        End Property
        
        Public Property FloorArea5305() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5305Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5305Column) = value
            End Set
        End Property
        
        Public Property FloorArea5402() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5402Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5402Column) = value
            End Set
        End Property
        
        Public Property FloorArea5403() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5403Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5403Column) = value
            End Set
        End Property
        
        Public Property FloorArea5404() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5404Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5404Column) = value
            End Set
        End Property
        
        Public Property FloorArea5405() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea5405Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea5405Column) = value
            End Set
        End Property
        
        Public Property FloorArea6101() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6101Column) = value
            End Set
        End Property
        
        Public Property FloorArea6102() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6102Column) = value
            End Set
        End Property
        
        Public Property FloorArea6103() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6103Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6103Column) = value
            End Set
        End Property
        
        Public Property FloorArea6104() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6104Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6104Column) = value
            End Set
        End Property
        
        Public Property FloorArea6201() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6201Column) = value
            End Set
        End Property
        
        Public Property FloorArea6202() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6202Column) = value
            End Set
        End Property
        
        Public Property FloorArea6203() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6203Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6203Column) = value
            End Set
        End Property
        
        Public Property FloorArea6204() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6204Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6204Column) = value
            End Set
        End Property
        
        Public Property FloorArea6301() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6301Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6301Column) = value
            End Set
        End Property
        
        Public Property FloorArea6302() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6302Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6302Column) = value
            End Set
        End Property
        
        Public Property FloorArea6303() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6303Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6303Column) = value
            End Set
        End Property
        
        Public Property FloorArea6304() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6304Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6304Column) = value
            End Set
        End Property
        
        Public Property FloorArea6401() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6401Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6401Column) = value
            End Set
        End Property
        
        Public Property FloorArea6402() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6402Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6402Column) = value
            End Set
        End Property
        
        Public Property FloorArea6403() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6403Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6403Column) = value
            End Set
        End Property
        
        Public Property FloorArea6404() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6404Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6404Column) = value
            End Set
        End Property
        
        Public Property FloorArea6501() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6501Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6501Column) = value
            End Set
        End Property
        
        Public Property FloorArea6502() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6502Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6502Column) = value
            End Set
        End Property
        
        Public Property FloorArea6503() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6503Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6503Column) = value
            End Set
        End Property
        
        Public Property FloorArea6504() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.FloorArea6504Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.FloorArea6504Column) = value
            End Set
        End Property
        
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.OtherColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table73_1.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table73_1.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.table_Table73_1.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.table_Table73_1.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.table_Table73_1.NumberColumn)
        End Function
        
        Public Sub SetNumberNull()
            Me(Me.table_Table73_1.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4101Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4101Column)
        End Function
        
        Public Sub SetFloorArea4101Null()
            Me(Me.table_Table73_1.FloorArea4101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4102Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4102Column)
        End Function
        
        Public Sub SetFloorArea4102Null()
            Me(Me.table_Table73_1.FloorArea4102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4103Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4103Column)
        End Function
        
        Public Sub SetFloorArea4103Null()
            Me(Me.table_Table73_1.FloorArea4103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4104Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4104Column)
        End Function
        
        Public Sub SetFloorArea4104Null()
            Me(Me.table_Table73_1.FloorArea4104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4105Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4105Column)
        End Function
        
        Public Sub SetFloorArea4105Null()
            Me(Me.table_Table73_1.FloorArea4105Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4202Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4202Column)
        End Function
        
        Public Sub SetFloorArea4202Null()
            Me(Me.table_Table73_1.FloorArea4202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4203Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4203Column)
        End Function
        
        Public Sub SetFloorArea4203Null()
            Me(Me.table_Table73_1.FloorArea4203Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4204Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4204Column)
        End Function
        
        Public Sub SetFloorArea4204Null()
            Me(Me.table_Table73_1.FloorArea4204Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4205Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4205Column)
        End Function
        
        Public Sub SetFloorArea4205Null()
            Me(Me.table_Table73_1.FloorArea4205Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4302Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4302Column)
        End Function
        
        Public Sub SetFloorArea4302Null()
            Me(Me.table_Table73_1.FloorArea4302Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4303Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4303Column)
        End Function
        
        Public Sub SetFloorArea4303Null()
            Me(Me.table_Table73_1.FloorArea4303Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4304Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4304Column)
        End Function
        
        Public Sub SetFloorArea4304Null()
            Me(Me.table_Table73_1.FloorArea4304Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4305Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4305Column)
        End Function
        
        Public Sub SetFloorArea4305Null()
            Me(Me.table_Table73_1.FloorArea4305Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4402Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4402Column)
        End Function
        
        Public Sub SetFloorArea4402Null()
            Me(Me.table_Table73_1.FloorArea4402Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4403Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4403Column)
        End Function
        
        Public Sub SetFloorArea4403Null()
            Me(Me.table_Table73_1.FloorArea4403Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4404Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4404Column)
        End Function
        
        Public Sub SetFloorArea4404Null()
            Me(Me.table_Table73_1.FloorArea4404Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea4405Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea4405Column)
        End Function
        
        Public Sub SetFloorArea4405Null()
            Me(Me.table_Table73_1.FloorArea4405Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5101Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5101Column)
        End Function
        
        Public Sub SetFloorArea5101Null()
            Me(Me.table_Table73_1.FloorArea5101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5102Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5102Column)
        End Function
        
        Public Sub SetFloorArea5102Null()
            Me(Me.table_Table73_1.FloorArea5102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5103Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5103Column)
        End Function
        
        Public Sub SetFloorArea5103Null()
            Me(Me.table_Table73_1.FloorArea5103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5104Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5104Column)
        End Function
        
        Public Sub SetFloorArea5104Null()
            Me(Me.table_Table73_1.FloorArea5104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5105Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5105Column)
        End Function
        
        Public Sub SetFloorArea5105Null()
            Me(Me.table_Table73_1.FloorArea5105Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5202Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5202Column)
        End Function
        
        Public Sub SetFloorArea5202Null()
            Me(Me.table_Table73_1.FloorArea5202Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5203Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5203Column)
        End Function
        
        Public Sub SetFloorArea5203Null()
            Me(Me.table_Table73_1.FloorArea5203Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5204Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5204Column)
        End Function
        
        Public Sub SetFloorArea5204Null()
            Me(Me.table_Table73_1.FloorArea5204Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5205Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5205Column)
        End Function
        
        Public Sub SetFloorArea5205Null()
            Me(Me.table_Table73_1.FloorArea5205Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5302Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5302Column)
        End Function
        
        Public Sub SetFloorArea5302Null()
            Me(Me.table_Table73_1.FloorArea5302Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5303Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5303Column)
        End Function
        
        Public Sub SetFloorArea5303Null()
            Me(Me.table_Table73_1.FloorArea5303Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5304Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5304Column)
        End Function
        
        Public Sub SetFloorArea5304Null()
            Me(Me.table_Table73_1.FloorArea5304Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5305Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5305Column)
        End Function
        
        Public Sub SetFloorArea5305Null()
            Me(Me.table_Table73_1.FloorArea5305Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5402Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5402Column)
        End Function
        
        Public Sub SetFloorArea5402Null()
            Me(Me.table_Table73_1.FloorArea5402Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5403Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5403Column)
        End Function
        
        Public Sub SetFloorArea5403Null()
            Me(Me.table_Table73_1.FloorArea5403Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5404Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5404Column)
        End Function
        
        Public Sub SetFloorArea5404Null()
            Me(Me.table_Table73_1.FloorArea5404Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea5405Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea5405Column)
        End Function
        
        Public Sub SetFloorArea5405Null()
            Me(Me.table_Table73_1.FloorArea5405Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea6101Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea6101Column)
        End Function
        
        Public Sub SetFloorArea6101Null()
            Me(Me.table_Table73_1.FloorArea6101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea6102Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea6102Column)
        End Function
        
        Public Sub SetFloorArea6102Null()
            Me(Me.table_Table73_1.FloorArea6102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea6103Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea6103Column)
        End Function
        
        Public Sub SetFloorArea6103Null()
            Me(Me.table_Table73_1.FloorArea6103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFloorArea6104Null() As Boolean
            Return Me.IsNull(Me.table_Table73_1.FloorArea6104Column)
        End Function
        
        Public Sub SetFloorArea6104Null()
            Me(Me.table_Table73_1.FloorArea6104Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
