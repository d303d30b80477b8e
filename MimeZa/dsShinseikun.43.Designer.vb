Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table2Row
        Inherits Global.System.Data.DataRow
        
        Public Property Designer4Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer4TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer4TelColumn) = value
            End Set
        End Property
        
        Public Property Designer4Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer4BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer4BooksColumn) = value
            End Set
        End Property
        
        Public Property Designer5sw() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer5swColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer5swColumn) = value
            End Set
        End Property
        
        Public Property Designer5Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer5NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer5NameColumn) = value
            End Set
        End Property
        
        Public Property Designer5Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer5QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer5QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer6sw() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer6swColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer6swColumn) = value
            End Set
        End Property
        
        Public Property Designer6Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer6NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer6NameColumn) = value
            End Set
        End Property
        
        Public Property Designer6Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer6QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer6QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer7sw() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7swColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7swColumn) = value
            End Set
        End Property
        
        Public Property Designer7Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7Name1Column) = value
            End Set
        End Property
        
        Public Property Designer7Quolification1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7Quolification1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7Quolification1Column) = value
            End Set
        End Property
        
        Public Property Designer7Name2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7Name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7Name2Column) = value
            End Set
        End Property
        
        Public Property Designer7Quolification2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7Quolification2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7Quolification2Column) = value
            End Set
        End Property
        
        Public Property Designer7Name3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7Name3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7Name3Column) = value
            End Set
        End Property
        
        Public Property Designer7Quolification3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer7Quolification3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer7Quolification3Column) = value
            End Set
        End Property
        
        Public Property Designer8sw() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8swColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8swColumn) = value
            End Set
        End Property
        
        Public Property Designer8Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8Name1Column) = value
            End Set
        End Property
        
        Public Property Designer8Quolification1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8Quolification1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8Quolification1Column) = value
            End Set
        End Property
        
        Public Property Designer8Name2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8Name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8Name2Column) = value
            End Set
        End Property
        
        Public Property Designer8Quolification2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8Quolification2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8Quolification2Column) = value
            End Set
        End Property
        
        Public Property Designer8Name3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8Name3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8Name3Column) = value
            End Set
        End Property
        
        Public Property Designer8Quolification3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable2.Designer8Quolification3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable2.Designer8Quolification3Column) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable2.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable2.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable2.OwnerKanaColumn)
        End Function
        
        Public Sub SetOwnerKanaNull()
            Me(Me.tableTable2.OwnerKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.OwnerNameColumn)
        End Function
        
        Public Sub SetOwnerNameNull()
            Me(Me.tableTable2.OwnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable2.OwnerMailColumn)
        End Function
        
        Public Sub SetOwnerMailNull()
            Me(Me.tableTable2.OwnerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.OwnerAddress1Column)
        End Function
        
        Public Sub SetOwnerAddress1Null()
            Me(Me.tableTable2.OwnerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.OwnerAddress2Column)
        End Function
        
        Public Sub SetOwnerAddress2Null()
            Me(Me.tableTable2.OwnerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable2.OwnerTelColumn)
        End Function
        
        Public Sub SetOwnerTelNull()
            Me(Me.tableTable2.OwnerTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreQuolificationColumn)
        End Function
        
        Public Sub SetRepreQuolificationNull()
            Me(Me.tableTable2.RepreQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreRegist1Column)
        End Function
        
        Public Sub SetRepreRegist1Null()
            Me(Me.tableTable2.RepreRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreNum1Column)
        End Function
        
        Public Sub SetRepreNum1Null()
            Me(Me.tableTable2.RepreNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreNameColumn)
        End Function
        
        Public Sub SetRepreNameNull()
            Me(Me.tableTable2.RepreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreOfficeColumn)
        End Function
        
        Public Sub SetRepreOfficeNull()
            Me(Me.tableTable2.RepreOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreRegist2Column)
        End Function
        
        Public Sub SetRepreRegist2Null()
            Me(Me.tableTable2.RepreRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreNum2Column)
        End Function
        
        Public Sub SetRepreNum2Null()
            Me(Me.tableTable2.RepreNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreOfficeNameColumn)
        End Function
        
        Public Sub SetRepreOfficeNameNull()
            Me(Me.tableTable2.RepreOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreMailNull() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreMailColumn)
        End Function
        
        Public Sub SetRepreMailNull()
            Me(Me.tableTable2.RepreMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreAddress1Column)
        End Function
        
        Public Sub SetRepreAddress1Null()
            Me(Me.tableTable2.RepreAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreAddress2Column)
        End Function
        
        Public Sub SetRepreAddress2Null()
            Me(Me.tableTable2.RepreAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreTelNull() As Boolean
            Return Me.IsNull(Me.tableTable2.RepreTelColumn)
        End Function
        
        Public Sub SetRepreTelNull()
            Me(Me.tableTable2.RepreTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1QuolificationColumn)
        End Function
        
        Public Sub SetDesigner1QuolificationNull()
            Me(Me.tableTable2.Designer1QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1Regist1Column)
        End Function
        
        Public Sub SetDesigner1Regist1Null()
            Me(Me.tableTable2.Designer1Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1Num1Column)
        End Function
        
        Public Sub SetDesigner1Num1Null()
            Me(Me.tableTable2.Designer1Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1NameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1NameColumn)
        End Function
        
        Public Sub SetDesigner1NameNull()
            Me(Me.tableTable2.Designer1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1OfficeColumn)
        End Function
        
        Public Sub SetDesigner1OfficeNull()
            Me(Me.tableTable2.Designer1OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1Regist2Column)
        End Function
        
        Public Sub SetDesigner1Regist2Null()
            Me(Me.tableTable2.Designer1Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1Num2Column)
        End Function
        
        Public Sub SetDesigner1Num2Null()
            Me(Me.tableTable2.Designer1Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner1OfficeNameNull()
            Me(Me.tableTable2.Designer1OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1MailNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1MailColumn)
        End Function
        
        Public Sub SetDesigner1MailNull()
            Me(Me.tableTable2.Designer1MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1Address1Column)
        End Function
        
        Public Sub SetDesigner1Address1Null()
            Me(Me.tableTable2.Designer1Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1Address2Column)
        End Function
        
        Public Sub SetDesigner1Address2Null()
            Me(Me.tableTable2.Designer1Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1TelNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1TelColumn)
        End Function
        
        Public Sub SetDesigner1TelNull()
            Me(Me.tableTable2.Designer1TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer1BooksColumn)
        End Function
        
        Public Sub SetDesigner1BooksNull()
            Me(Me.tableTable2.Designer1BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2QuolificationColumn)
        End Function
        
        Public Sub SetDesigner2QuolificationNull()
            Me(Me.tableTable2.Designer2QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2Regist1Column)
        End Function
        
        Public Sub SetDesigner2Regist1Null()
            Me(Me.tableTable2.Designer2Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2Num1Column)
        End Function
        
        Public Sub SetDesigner2Num1Null()
            Me(Me.tableTable2.Designer2Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2NameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2NameColumn)
        End Function
        
        Public Sub SetDesigner2NameNull()
            Me(Me.tableTable2.Designer2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2OfficeColumn)
        End Function
        
        Public Sub SetDesigner2OfficeNull()
            Me(Me.tableTable2.Designer2OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2Regist2Column)
        End Function
        
        Public Sub SetDesigner2Regist2Null()
            Me(Me.tableTable2.Designer2Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2Num2Column)
        End Function
        
        Public Sub SetDesigner2Num2Null()
            Me(Me.tableTable2.Designer2Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner2OfficeNameNull()
            Me(Me.tableTable2.Designer2OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2MailNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2MailColumn)
        End Function
        
        Public Sub SetDesigner2MailNull()
            Me(Me.tableTable2.Designer2MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2Address1Column)
        End Function
        
        Public Sub SetDesigner2Address1Null()
            Me(Me.tableTable2.Designer2Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2Address2Column)
        End Function
        
        Public Sub SetDesigner2Address2Null()
            Me(Me.tableTable2.Designer2Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2TelNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2TelColumn)
        End Function
        
        Public Sub SetDesigner2TelNull()
            Me(Me.tableTable2.Designer2TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer2BooksColumn)
        End Function
        
        Public Sub SetDesigner2BooksNull()
            Me(Me.tableTable2.Designer2BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3QuolificationColumn)
        End Function
        
        Public Sub SetDesigner3QuolificationNull()
            Me(Me.tableTable2.Designer3QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3Regist1Column)
        End Function
        
        Public Sub SetDesigner3Regist1Null()
            Me(Me.tableTable2.Designer3Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3Num1Column)
        End Function
        
        Public Sub SetDesigner3Num1Null()
            Me(Me.tableTable2.Designer3Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3NameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3NameColumn)
        End Function
        
        Public Sub SetDesigner3NameNull()
            Me(Me.tableTable2.Designer3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3OfficeColumn)
        End Function
        
        Public Sub SetDesigner3OfficeNull()
            Me(Me.tableTable2.Designer3OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3Regist2Column)
        End Function
        
        Public Sub SetDesigner3Regist2Null()
            Me(Me.tableTable2.Designer3Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3Num2Column)
        End Function
        
        Public Sub SetDesigner3Num2Null()
            Me(Me.tableTable2.Designer3Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner3OfficeNameNull()
            Me(Me.tableTable2.Designer3OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3MailNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3MailColumn)
        End Function
        
        Public Sub SetDesigner3MailNull()
            Me(Me.tableTable2.Designer3MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3Address1Column)
        End Function
        
        Public Sub SetDesigner3Address1Null()
            Me(Me.tableTable2.Designer3Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3Address2Column)
        End Function
        
        Public Sub SetDesigner3Address2Null()
            Me(Me.tableTable2.Designer3Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3TelNull() As Boolean
            Return Me.IsNull(Me.tableTable2.Designer3TelColumn)
        End Function
        
    End Class
    
End Class
