Option Strict Off
Option Explicit On

Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table14Row
        Inherits Global.System.Data.DataRow
        
        Public Property RepreAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreAddress2Column) = value
            End Set
        End Property
        
        Public Property RepreTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.RepreTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.RepreTelColumn) = value
            End Set
        End Property
        
        Public Property Designer1Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer1Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer1Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1Num1Column) = value
            End Set
        End Property
        
        Public Property Designer1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1NameColumn) = value
            End Set
        End Property
        
        Public Property Designer1Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer1Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer1Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1Num2Column) = value
            End Set
        End Property
        
        Public Property Designer1OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer1Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1MailColumn) = value
            End Set
        End Property
        
        Public Property Designer1Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1Address1Column) = value
            End Set
        End Property
        
        Public Property Designer1Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1Address2Column) = value
            End Set
        End Property
        
        Public Property Designer1Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1TelColumn) = value
            End Set
        End Property
        
        Public Property Designer1Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer1BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer1BooksColumn) = value
            End Set
        End Property
        
        Public Property Designer2Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer2Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer2Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2Num1Column) = value
            End Set
        End Property
        
        Public Property Designer2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2NameColumn) = value
            End Set
        End Property
        
        Public Property Designer2Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer2Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer2Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2Num2Column) = value
            End Set
        End Property
        
        Public Property Designer2OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer2Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2MailColumn) = value
            End Set
        End Property
        
        Public Property Designer2Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2Address1Column) = value
            End Set
        End Property
        
        Public Property Designer2Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2Address2Column) = value
            End Set
        End Property
        
        Public Property Designer2Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2TelColumn) = value
            End Set
        End Property
        
        Public Property Designer2Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer2BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer2BooksColumn) = value
            End Set
        End Property
        
        Public Property Designer3Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer3Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer3Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3Num1Column) = value
            End Set
        End Property
        
        Public Property Designer3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3NameColumn) = value
            End Set
        End Property
        
        Public Property Designer3Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer3Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer3Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3Num2Column) = value
            End Set
        End Property
        
        Public Property Designer3OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer3Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3MailColumn) = value
            End Set
        End Property
        
        Public Property Designer3Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3Address1Column) = value
            End Set
        End Property
        
        Public Property Designer3Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3Address2Column) = value
            End Set
        End Property
        
        Public Property Designer3Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3TelColumn) = value
            End Set
        End Property
        
        Public Property Designer3Books() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer3BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer3BooksColumn) = value
            End Set
        End Property
        
        Public Property Designer4Quolification() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4QuolificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4QuolificationColumn) = value
            End Set
        End Property
        
        Public Property Designer4Regist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4Regist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4Regist1Column) = value
            End Set
        End Property
        
        Public Property Designer4Num1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4Num1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4Num1Column) = value
            End Set
        End Property
        
        Public Property Designer4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4NameColumn) = value
            End Set
        End Property
        
        Public Property Designer4Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4OfficeColumn) = value
            End Set
        End Property
        
        Public Property Designer4Regist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4Regist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4Regist2Column) = value
            End Set
        End Property
        
        Public Property Designer4Num2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4Num2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4Num2Column) = value
            End Set
        End Property
        
        Public Property Designer4OfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4OfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4OfficeNameColumn) = value
            End Set
        End Property
        
        Public Property Designer4Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4MailColumn) = value
            End Set
        End Property
        
        Public Property Designer4Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable14.Designer4Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable14.Designer4Address1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
