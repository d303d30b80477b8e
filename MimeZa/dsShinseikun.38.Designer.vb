Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table82_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table82_1 As _Table82_1DataTable
        
        Public Property Super1Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super1Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1Regist1Column) = value
            End Set
        End Property
        
        Public Property Super1Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1Num1Column) = value
            End Set
        End Property
        
        Public Property Super1Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1NameColumn) = value
            End Set
        End Property
        
        Public Property Super1Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super1Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1Regist2Column) = value
            End Set
        End Property
        
        Public Property Super1Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1Num2Column) = value
            End Set
        End Property
        
        Public Property Super1OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super1Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1MailColumn) = value
            End Set
        End Property
        
        Public Property Super1Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1Address1Column) = value
            End Set
        End Property
        
        Public Property Super1Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1Address2Column) = value
            End Set
        End Property
        
        Public Property Super1Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1TelColumn) = value
            End Set
        End Property
        
        Public Property Super1Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super1BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super1BooksColumn) = value
            End Set
        End Property
        
        Public Property Super2Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super2Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2Regist1Column) = value
            End Set
        End Property
        
        Public Property Super2Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2Num1Column) = value
            End Set
        End Property
        
        Public Property Super2Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2NameColumn) = value
            End Set
        End Property
        
        Public Property Super2Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super2Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2Regist2Column) = value
            End Set
        End Property
        
        Public Property Super2Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2Num2Column) = value
            End Set
        End Property
        
        Public Property Super2OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super2Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2MailColumn) = value
            End Set
        End Property
        
        Public Property Super2Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2Address1Column) = value
            End Set
        End Property
        
        Public Property Super2Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2Address2Column) = value
            End Set
        End Property
        
        Public Property Super2Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2TelColumn) = value
            End Set
        End Property
        
        Public Property Super2Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super2BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super2BooksColumn) = value
            End Set
        End Property
        
        Public Property Super3Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super3Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3Regist1Column) = value
            End Set
        End Property
        
        Public Property Super3Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3Num1Column) = value
            End Set
        End Property
        
        Public Property Super3Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3NameColumn) = value
            End Set
        End Property
        
        Public Property Super3Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super3Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3Regist2Column) = value
            End Set
        End Property
        
        Public Property Super3Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3Num2Column) = value
            End Set
        End Property
        
        Public Property Super3OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super3Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3MailColumn) = value
            End Set
        End Property
        
        Public Property Super3Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3Address1Column) = value
            End Set
        End Property
        
        Public Property Super3Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3Address2Column) = value
            End Set
        End Property
        
        Public Property Super3Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3TelColumn) = value
            End Set
        End Property
        
        Public Property Super3Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super3BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super3BooksColumn) = value
            End Set
        End Property
        
        Public Property Super4Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super4Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4Regist1Column) = value
            End Set
        End Property
        
        Public Property Super4Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4Num1Column) = value
            End Set
        End Property
        
        Public Property Super4Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4NameColumn) = value
            End Set
        End Property
        
        Public Property Super4Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super4Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4Regist2Column) = value
            End Set
        End Property
        
        Public Property Super4Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4Num2Column) = value
            End Set
        End Property
        
        Public Property Super4OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super4Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4MailColumn) = value
            End Set
        End Property
        
        Public Property Super4Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4Address1Column) = value
            End Set
        End Property
        
        Public Property Super4Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table82_1.Super4Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table82_1.Super4Address2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
