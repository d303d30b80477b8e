Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table65Row
        Inherits Global.System.Data.DataRow
        
        Public Property Designer3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3NameColumn) = value
            End Set
        End Property
        
        Public Property Designer3Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer3Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer3Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3Num2Column) = value
            End Set
        End Property
        
        Public Property Designer3OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer3Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3MailColumn) = value
            End Set
        End Property
        
        Public Property Designer3Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3Address1Column) = value
            End Set
        End Property
        
        Public Property Designer3Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3Address2Column) = value
            End Set
        End Property
        
        Public Property Designer3Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3TelColumn) = value
            End Set
        End Property
        
        Public Property Designer3Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer3BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer3BooksColumn) = value
            End Set
        End Property
        
        Public Property Designer4Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer4Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer4Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4Num1Column) = value
            End Set
        End Property
        
        Public Property Designer4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4NameColumn) = value
            End Set
        End Property
        
        Public Property Designer4Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer4Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer4Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4Num2Column) = value
            End Set
        End Property
        
        Public Property Designer4OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer4Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4MailColumn) = value
            End Set
        End Property
        
        Public Property Designer4Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4Address1Column) = value
            End Set
        End Property
        
        Public Property Designer4Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4Address2Column) = value
            End Set
        End Property
        
        Public Property Designer4Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4TelColumn) = value
            End Set
        End Property
        
        Public Property Designer4Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable65.Designer4BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable65.Designer4BooksColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable65.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable65.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable65.OwnerKanaColumn)
        End Function
        
        Public Sub SetOwnerKanaNull()
            Me(Me.tableTable65.OwnerKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.OwnerNameColumn)
        End Function
        
        Public Sub SetOwnerNameNull()
            Me(Me.tableTable65.OwnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable65.OwnerMailColumn)
        End Function
        
        Public Sub SetOwnerMailNull()
            Me(Me.tableTable65.OwnerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.OwnerAddress1Column)
        End Function
        
        Public Sub SetOwnerAddress1Null()
            Me(Me.tableTable65.OwnerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.OwnerAddress2Column)
        End Function
        
        Public Sub SetOwnerAddress2Null()
            Me(Me.tableTable65.OwnerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable65.OwnerTelColumn)
        End Function
        
        Public Sub SetOwnerTelNull()
            Me(Me.tableTable65.OwnerTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreQuolificationColumn)
        End Function
        
        Public Sub SetRepreQuolificationNull()
            Me(Me.tableTable65.RepreQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreRegist1Column)
        End Function
        
        Public Sub SetRepreRegist1Null()
            Me(Me.tableTable65.RepreRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreNum1Column)
        End Function
        
        Public Sub SetRepreNum1Null()
            Me(Me.tableTable65.RepreNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreNameColumn)
        End Function
        
        Public Sub SetRepreNameNull()
            Me(Me.tableTable65.RepreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreOfficeColumn)
        End Function
        
        Public Sub SetRepreOfficeNull()
            Me(Me.tableTable65.RepreOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreRegist2Column)
        End Function
        
        Public Sub SetRepreRegist2Null()
            Me(Me.tableTable65.RepreRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreNum2Column)
        End Function
        
        Public Sub SetRepreNum2Null()
            Me(Me.tableTable65.RepreNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreOfficeNameColumn)
        End Function
        
        Public Sub SetRepreOfficeNameNull()
            Me(Me.tableTable65.RepreOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreMailNull() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreMailColumn)
        End Function
        
        Public Sub SetRepreMailNull()
            Me(Me.tableTable65.RepreMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreAddress1Column)
        End Function
        
        Public Sub SetRepreAddress1Null()
            Me(Me.tableTable65.RepreAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreAddress2Column)
        End Function
        
        Public Sub SetRepreAddress2Null()
            Me(Me.tableTable65.RepreAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreTelNull() As Boolean
            Return Me.IsNull(Me.tableTable65.RepreTelColumn)
        End Function
        
        Public Sub SetRepreTelNull()
            Me(Me.tableTable65.RepreTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1QuolificationColumn)
        End Function
        
        Public Sub SetDesigner1QuolificationNull()
            Me(Me.tableTable65.Designer1QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1Regist1Column)
        End Function
        
        Public Sub SetDesigner1Regist1Null()
            Me(Me.tableTable65.Designer1Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1Num1Column)
        End Function
        
        Public Sub SetDesigner1Num1Null()
            Me(Me.tableTable65.Designer1Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1NameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1NameColumn)
        End Function
        
        Public Sub SetDesigner1NameNull()
            Me(Me.tableTable65.Designer1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1OfficeColumn)
        End Function
        
        Public Sub SetDesigner1OfficeNull()
            Me(Me.tableTable65.Designer1OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1Regist2Column)
        End Function
        
        Public Sub SetDesigner1Regist2Null()
            Me(Me.tableTable65.Designer1Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1Num2Column)
        End Function
        
        Public Sub SetDesigner1Num2Null()
            Me(Me.tableTable65.Designer1Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner1OfficeNameNull()
            Me(Me.tableTable65.Designer1OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1MailNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1MailColumn)
        End Function
        
        Public Sub SetDesigner1MailNull()
            Me(Me.tableTable65.Designer1MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1Address1Column)
        End Function
        
        Public Sub SetDesigner1Address1Null()
            Me(Me.tableTable65.Designer1Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1Address2Column)
        End Function
        
        Public Sub SetDesigner1Address2Null()
            Me(Me.tableTable65.Designer1Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1TelNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1TelColumn)
        End Function
        
        Public Sub SetDesigner1TelNull()
            Me(Me.tableTable65.Designer1TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner1BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer1BooksColumn)
        End Function
        
        Public Sub SetDesigner1BooksNull()
            Me(Me.tableTable65.Designer1BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2QuolificationColumn)
        End Function
        
        Public Sub SetDesigner2QuolificationNull()
            Me(Me.tableTable65.Designer2QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2Regist1Column)
        End Function
        
        Public Sub SetDesigner2Regist1Null()
            Me(Me.tableTable65.Designer2Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2Num1Column)
        End Function
        
        Public Sub SetDesigner2Num1Null()
            Me(Me.tableTable65.Designer2Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2NameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2NameColumn)
        End Function
        
        Public Sub SetDesigner2NameNull()
            Me(Me.tableTable65.Designer2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2OfficeColumn)
        End Function
        
        Public Sub SetDesigner2OfficeNull()
            Me(Me.tableTable65.Designer2OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2Regist2Column)
        End Function
        
        Public Sub SetDesigner2Regist2Null()
            Me(Me.tableTable65.Designer2Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2Num2Column)
        End Function
        
        Public Sub SetDesigner2Num2Null()
            Me(Me.tableTable65.Designer2Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner2OfficeNameNull()
            Me(Me.tableTable65.Designer2OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2MailNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2MailColumn)
        End Function
        
        Public Sub SetDesigner2MailNull()
            Me(Me.tableTable65.Designer2MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2Address1Column)
        End Function
        
        Public Sub SetDesigner2Address1Null()
            Me(Me.tableTable65.Designer2Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2Address2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2Address2Column)
        End Function
        
        Public Sub SetDesigner2Address2Null()
            Me(Me.tableTable65.Designer2Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2TelNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2TelColumn)
        End Function
        
        Public Sub SetDesigner2TelNull()
            Me(Me.tableTable65.Designer2TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner2BooksNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer2BooksColumn)
        End Function
        
        Public Sub SetDesigner2BooksNull()
            Me(Me.tableTable65.Designer2BooksColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3QuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3QuolificationColumn)
        End Function
        
        Public Sub SetDesigner3QuolificationNull()
            Me(Me.tableTable65.Designer3QuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Regist1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3Regist1Column)
        End Function
        
        Public Sub SetDesigner3Regist1Null()
            Me(Me.tableTable65.Designer3Regist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Num1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3Num1Column)
        End Function
        
        Public Sub SetDesigner3Num1Null()
            Me(Me.tableTable65.Designer3Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3NameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3NameColumn)
        End Function
        
        Public Sub SetDesigner3NameNull()
            Me(Me.tableTable65.Designer3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3OfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3OfficeColumn)
        End Function
        
        Public Sub SetDesigner3OfficeNull()
            Me(Me.tableTable65.Designer3OfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Regist2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3Regist2Column)
        End Function
        
        Public Sub SetDesigner3Regist2Null()
            Me(Me.tableTable65.Designer3Regist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Num2Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3Num2Column)
        End Function
        
        Public Sub SetDesigner3Num2Null()
            Me(Me.tableTable65.Designer3Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3OfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3OfficeNameColumn)
        End Function
        
        Public Sub SetDesigner3OfficeNameNull()
            Me(Me.tableTable65.Designer3OfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3MailNull() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3MailColumn)
        End Function
        
        Public Sub SetDesigner3MailNull()
            Me(Me.tableTable65.Designer3MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDesigner3Address1Null() As Boolean
            Return Me.IsNull(Me.tableTable65.Designer3Address1Column)
        End Function
        
    End Class
    
End Class
