Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table4Row
        Inherits Global.System.Data.DataRow
        
        Private tableTable4 As Table4DataTable
        
        Public Property CheckExistenceNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.CheckExistenceNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.CheckExistenceNum2Column) = value
            End Set
        End Property
        
        Public Property FloorArea0101() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0101Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0101Column) = value
            End Set
        End Property
        
        Public Property FloorArea0102() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0102Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0102Column) = value
            End Set
        End Property
        
        Public Property FloorArea0103() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0103Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0103Column) = value
            End Set
        End Property
        
        Public Property FloorArea0201() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0201Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0201Column) = value
            End Set
        End Property
        
        Public Property FloorArea0202() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0202Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0202Column) = value
            End Set
        End Property
        
        Public Property FloorArea0203() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0203Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0203Column) = value
            End Set
        End Property
        
        Public Property FloorArea0301() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0301Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0301Column) = value
            End Set
        End Property
        
        Public Property FloorArea0302() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0302Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0302Column) = value
            End Set
        End Property
        
        Public Property FloorArea0303() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0303Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0303Column) = value
            End Set
        End Property
        
        Public Property FloorArea0401() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0401Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0401Column) = value
            End Set
        End Property
        
        Public Property FloorArea0402() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0402Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0402Column) = value
            End Set
        End Property
        
        Public Property FloorArea0403() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0403Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0403Column) = value
            End Set
        End Property
        
        Public Property FloorArea0501() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0501Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0501Column) = value
            End Set
        End Property
        
        Public Property FloorArea0502() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0502Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0502Column) = value
            End Set
        End Property
        
        Public Property FloorArea0503() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0503Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0503Column) = value
            End Set
        End Property
        
        Public Property FloorArea0601() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0601Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0601Column) = value
            End Set
        End Property
        
        Public Property FloorArea0602() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0602Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0602Column) = value
            End Set
        End Property
        
        Public Property FloorArea0603() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0603Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0603Column) = value
            End Set
        End Property
        
        Public Property FloorArea0701() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0701Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0701Column) = value
            End Set
        End Property
        
        Public Property FloorArea0702() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0702Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0702Column) = value
            End Set
        End Property
        
        Public Property FloorArea0703() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0703Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0703Column) = value
            End Set
        End Property
        
        Public Property FloorArea0801() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0801Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0801Column) = value
            End Set
        End Property
        
        Public Property FloorArea0802() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0802Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0802Column) = value
            End Set
        End Property
        
        Public Property FloorArea0803() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0803Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0803Column) = value
            End Set
        End Property
        
        Public Property FloorArea0901() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0901Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0901Column) = value
            End Set
        End Property
        
        Public Property FloorArea0902() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0902Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0902Column) = value
            End Set
        End Property
        
        Public Property FloorArea0903() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea0903Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea0903Column) = value
            End Set
        End Property
        
        Public Property FloorArea1001() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea1001Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea1001Column) = value
            End Set
        End Property
        
        Public Property FloorArea1002() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea1002Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea1002Column) = value
            End Set
        End Property
        
        Public Property FloorArea1003() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorArea1003Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorArea1003Column) = value
            End Set
        End Property
        
        Public Property Roof() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.RoofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.RoofColumn) = value
            End Set
        End Property
        
        Public Property Wall() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.WallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.WallColumn) = value
            End Set
        End Property
        
        Public Property Eaves() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.EavesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.EavesColumn) = value
            End Set
        End Property
        
        Public Property FloorHeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable4.FloorHeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.FloorHeightColumn) = value
            End Set
        End Property
        
        Public Property RestRoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.RestRoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.RestRoomColumn) = value
            End Set
        End Property
        
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.OtherColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable4.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable4.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable4.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable4.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.tableTable4.NumberColumn)
        End Function
        
        Public Sub SetNumberNull()
            Me(Me.tableTable4.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass1Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseClass1Column)
        End Function
        
        Public Sub SetUseClass1Null()
            Me(Me.tableTable4.UseClass1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName1Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseName1Column)
        End Function
        
        Public Sub SetUseName1Null()
            Me(Me.tableTable4.UseName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass2Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseClass2Column)
        End Function
        
        Public Sub SetUseClass2Null()
            Me(Me.tableTable4.UseClass2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName2Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseName2Column)
        End Function
        
        Public Sub SetUseName2Null()
            Me(Me.tableTable4.UseName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass3Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseClass3Column)
        End Function
        
        Public Sub SetUseClass3Null()
            Me(Me.tableTable4.UseClass3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName3Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseName3Column)
        End Function
        
        Public Sub SetUseName3Null()
            Me(Me.tableTable4.UseName3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass4Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseClass4Column)
        End Function
        
        Public Sub SetUseClass4Null()
            Me(Me.tableTable4.UseClass4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName4Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseName4Column)
        End Function
        
        Public Sub SetUseName4Null()
            Me(Me.tableTable4.UseName4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseClass5Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseClass5Column)
        End Function
        
        Public Sub SetUseClass5Null()
            Me(Me.tableTable4.UseClass5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseName5Null() As Boolean
            Return Me.IsNull(Me.tableTable4.UseName5Column)
        End Function
        
        Public Sub SetUseName5Null()
            Me(Me.tableTable4.UseName5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstClassNull() As Boolean
            Return Me.IsNull(Me.tableTable4.ConstClassColumn)
        End Function
        
        Public Sub SetConstClassNull()
            Me(Me.tableTable4.ConstClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructure1Null() As Boolean
            Return Me.IsNull(Me.tableTable4.Structure1Column)
        End Function
        
        Public Sub SetStructure1Null()
            Me(Me.tableTable4.Structure1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStructure2Null() As Boolean
            Return Me.IsNull(Me.tableTable4.Structure2Column)
        End Function
        
        Public Sub SetStructure2Null()
            Me(Me.tableTable4.Structure2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFireResistNull() As Boolean
            Return Me.IsNull(Me.tableTable4.FireResistColumn)
        End Function
        
        Public Sub SetFireResistNull()
            Me(Me.tableTable4.FireResistColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLayerNumb1Null() As Boolean
            Return Me.IsNull(Me.tableTable4.LayerNumb1Column)
        End Function
        
        Public Sub SetLayerNumb1Null()
            Me(Me.tableTable4.LayerNumb1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLayerNumb2Null() As Boolean
            Return Me.IsNull(Me.tableTable4.LayerNumb2Column)
        End Function
        
        Public Sub SetLayerNumb2Null()
            Me(Me.tableTable4.LayerNumb2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLayerNumb3Null() As Boolean
            Return Me.IsNull(Me.tableTable4.LayerNumb3Column)
        End Function
        
        Public Sub SetLayerNumb3Null()
            Me(Me.tableTable4.LayerNumb3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLayerNumb4Null() As Boolean
            Return Me.IsNull(Me.tableTable4.LayerNumb4Column)
        End Function
        
        Public Sub SetLayerNumb4Null()
            Me(Me.tableTable4.LayerNumb4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHeightMaxNull() As Boolean
            Return Me.IsNull(Me.tableTable4.HeightMaxColumn)
        End Function
        
        Public Sub SetHeightMaxNull()
            Me(Me.tableTable4.HeightMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHeightEavesMaxNull() As Boolean
            Return Me.IsNull(Me.tableTable4.HeightEavesMaxColumn)
        End Function
        
        Public Sub SetHeightEavesMaxNull()
            Me(Me.tableTable4.HeightEavesMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsEquipmentKind1Null() As Boolean
            Return Me.IsNull(Me.tableTable4.EquipmentKind1Column)
        End Function
        
        Public Sub SetEquipmentKind1Null()
            Me(Me.tableTable4.EquipmentKind1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsEquipmentKind2Null() As Boolean
            Return Me.IsNull(Me.tableTable4.EquipmentKind2Column)
        End Function
        
        Public Sub SetEquipmentKind2Null()
            Me(Me.tableTable4.EquipmentKind2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCheckExistenceNull() As Boolean
            Return Me.IsNull(Me.tableTable4.CheckExistenceColumn)
        End Function
        
        Public Sub SetCheckExistenceNull()
            Me(Me.tableTable4.CheckExistenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCheckExistenceClassNull() As Boolean
            Return Me.IsNull(Me.tableTable4.CheckExistenceClassColumn)
        End Function
        
        Public Sub SetCheckExistenceClassNull()
            Me(Me.tableTable4.CheckExistenceClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCheckExistenceNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable4.CheckExistenceNum1Column)
        End Function
        
        Public Sub SetCheckExistenceNum1Null()
            Me(Me.tableTable4.CheckExistenceNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCheckExistenceNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable4.CheckExistenceNum2Column)
        End Function
        
    End Class
    
End Class
