Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Table2_1Row
        Inherits Global.System.Data.DataRow
        
        Private table_Table2_1 As _Table2_1DataTable
        
        Public Property Equip1OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Equip1Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1MailColumn) = value
            End Set
        End Property
        
        Public Property Equip1Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1Address1Column) = value
            End Set
        End Property
        
        Public Property Equip1Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1Address2Column) = value
            End Set
        End Property
        
        Public Property Equip1Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1TelColumn) = value
            End Set
        End Property
        
        Public Property Equip1Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1NumColumn) = value
            End Set
        End Property
        
        Public Property Equip1Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip1BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip1BooksColumn) = value
            End Set
        End Property
        
        Public Property Equip2Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2NameColumn) = value
            End Set
        End Property
        
        Public Property Equip2OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Equip2Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2MailColumn) = value
            End Set
        End Property
        
        Public Property Equip2Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2Address1Column) = value
            End Set
        End Property
        
        Public Property Equip2Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2Address2Column) = value
            End Set
        End Property
        
        Public Property Equip2Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2TelColumn) = value
            End Set
        End Property
        
        Public Property Equip2Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2NumColumn) = value
            End Set
        End Property
        
        Public Property Equip2Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip2BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip2BooksColumn) = value
            End Set
        End Property
        
        Public Property Equip3Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3NameColumn) = value
            End Set
        End Property
        
        Public Property Equip3OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Equip3Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3MailColumn) = value
            End Set
        End Property
        
        Public Property Equip3Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3Address1Column) = value
            End Set
        End Property
        
        Public Property Equip3Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3Address2Column) = value
            End Set
        End Property
        
        Public Property Equip3Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3TelColumn) = value
            End Set
        End Property
        
        Public Property Equip3Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3NumColumn) = value
            End Set
        End Property
        
        Public Property Equip3Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip3BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip3BooksColumn) = value
            End Set
        End Property
        
        Public Property Equip4Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4NameColumn) = value
            End Set
        End Property
        
        Public Property Equip4OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Equip4Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4MailColumn) = value
            End Set
        End Property
        
        Public Property Equip4Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4Address1Column) = value
            End Set
        End Property
        
        Public Property Equip4Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4Address2Column) = value
            End Set
        End Property
        
        Public Property Equip4Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4TelColumn) = value
            End Set
        End Property
        
        Public Property Equip4Num() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4NumColumn) = value
            End Set
        End Property
        
        Public Property Equip4Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Equip4BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Equip4BooksColumn) = value
            End Set
        End Property
        
        Public Property Super1Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super1Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1Regist1Column) = value
            End Set
        End Property
        
        Public Property Super1Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1Num1Column) = value
            End Set
        End Property
        
        Public Property Super1Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1NameColumn) = value
            End Set
        End Property
        
        Public Property Super1Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super1Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1Regist2Column) = value
            End Set
        End Property
        
        Public Property Super1Num2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1Num2Column) = value
            End Set
        End Property
        
        Public Property Super1OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Super1Mail() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1MailColumn) = value
            End Set
        End Property
        
        Public Property Super1Address1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1Address1Column) = value
            End Set
        End Property
        
        Public Property Super1Address2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1Address2Column) = value
            End Set
        End Property
        
        Public Property Super1Tel() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1TelColumn) = value
            End Set
        End Property
        
        Public Property Super1Books() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super1BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super1BooksColumn) = value
            End Set
        End Property
        
        Public Property Super2Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super2QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super2QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Super2Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super2Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super2Regist1Column) = value
            End Set
        End Property
        
        Public Property Super2Num1() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super2Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super2Num1Column) = value
            End Set
        End Property
        
        Public Property Super2Name() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super2NameColumn) = value
            End Set
        End Property
        
        Public Property Super2Office() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super2OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super2OfficeColumn) = value
            End Set
        End Property
        
        Public Property Super2Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.table_Table2_1.Super2Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.table_Table2_1.Super2Regist2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
