Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet

    Partial Public Class Table65DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Event Table65RowChanging As Table65RowChangeEventHandler
        Public Event Table65RowDeleting As Table65RowChangeEventHandler
        Public Event Table65RowDeleted As Table65RowChangeEventHandler
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table65RowChanging(Me, New Table65RowChangeEvent(CType(e.Row, Table65Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table65RowDeleted(Me, New Table65RowChangeEvent(CType(e.Row, Table65Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Table65RowDeleting(Me, New Table65RowChangeEvent(CType(e.Row, Table65Row), e.Action))
        End Sub
        Public Sub RemoveTable65Row(ByVal row As Table65Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class Table65Row
        Inherits Global.System.Data.DataRow

        Private tableTable65 As Table65DataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable65 = CType(Me.Table, Table65DataTable)
        End Sub
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTable65.IDColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableTable65.IDColumn) = Value
            End Set
        End Property
        Public Property HousingID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTable65.HousingIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableTable65.HousingIDColumn) = Value
            End Set
        End Property
        Public Property OwnerKana() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.OwnerKanaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.OwnerKanaColumn) = Value
            End Set
        End Property
        Public Property OwnerName() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.OwnerNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.OwnerNameColumn) = Value
            End Set
        End Property
        Public Property OwnerMail() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.OwnerMailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.OwnerMailColumn) = Value
            End Set
        End Property
        Public Property OwnerAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.OwnerAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.OwnerAddress1Column) = Value
            End Set
        End Property
        Public Property OwnerAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.OwnerAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.OwnerAddress2Column) = Value
            End Set
        End Property
        Public Property OwnerTel() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.OwnerTelColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.OwnerTelColumn) = Value
            End Set
        End Property
        Public Property RepreQuolification() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreQuolificationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreQuolificationColumn) = Value
            End Set
        End Property
        Public Property RepreRegist1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreRegist1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreRegist1Column) = Value
            End Set
        End Property
        Public Property RepreNum1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreNum1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreNum1Column) = Value
            End Set
        End Property
        Public Property RepreName() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreNameColumn) = Value
            End Set
        End Property
        Public Property RepreOffice() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreOfficeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreOfficeColumn) = Value
            End Set
        End Property
        Public Property RepreRegist2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreRegist2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreRegist2Column) = Value
            End Set
        End Property
        Public Property RepreNum2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreNum2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreNum2Column) = Value
            End Set
        End Property
        Public Property RepreOfficeName() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreOfficeNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreOfficeNameColumn) = Value
            End Set
        End Property
        Public Property RepreMail() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreMailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreMailColumn) = Value
            End Set
        End Property
        Public Property RepreAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreAddress1Column) = Value
            End Set
        End Property
        Public Property RepreAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreAddress2Column) = Value
            End Set
        End Property
        Public Property RepreTel() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.RepreTelColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.RepreTelColumn) = Value
            End Set
        End Property
        Public Property Designer1Quolification() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1QuolificationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1QuolificationColumn) = Value
            End Set
        End Property
        Public Property Designer1Regist1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1Regist1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1Regist1Column) = Value
            End Set
        End Property
        Public Property Designer1Num1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1Num1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1Num1Column) = Value
            End Set
        End Property
        Public Property Designer1Name() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1NameColumn) = Value
            End Set
        End Property
        Public Property Designer1Office() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1OfficeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1OfficeColumn) = Value
            End Set
        End Property
        Public Property Designer1Regist2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1Regist2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1Regist2Column) = Value
            End Set
        End Property
        Public Property Designer1Num2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1Num2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1Num2Column) = Value
            End Set
        End Property
        Public Property Designer1OfficeName() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1OfficeNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1OfficeNameColumn) = Value
            End Set
        End Property
        Public Property Designer1Mail() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1MailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1MailColumn) = Value
            End Set
        End Property
        Public Property Designer1Address1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1Address1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1Address1Column) = Value
            End Set
        End Property
        Public Property Designer1Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1Address2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1Address2Column) = Value
            End Set
        End Property
        Public Property Designer1Tel() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1TelColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1TelColumn) = Value
            End Set
        End Property
        Public Property Designer1Books() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer1BooksColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer1BooksColumn) = Value
            End Set
        End Property
        Public Property Designer2Quolification() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2QuolificationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2QuolificationColumn) = Value
            End Set
        End Property
        Public Property Designer2Regist1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2Regist1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2Regist1Column) = Value
            End Set
        End Property
        Public Property Designer2Num1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2Num1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2Num1Column) = Value
            End Set
        End Property
        Public Property Designer2Name() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2NameColumn) = Value
            End Set
        End Property
        Public Property Designer2Office() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2OfficeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2OfficeColumn) = Value
            End Set
        End Property
        Public Property Designer2Regist2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2Regist2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2Regist2Column) = Value
            End Set
        End Property
        Public Property Designer2Num2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2Num2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2Num2Column) = Value
            End Set
        End Property
        Public Property Designer2OfficeName() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2OfficeNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2OfficeNameColumn) = Value
            End Set
        End Property
        Public Property Designer2Mail() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2MailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2MailColumn) = Value
            End Set
        End Property
        Public Property Designer2Address1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2Address1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2Address1Column) = Value
            End Set
        End Property
        Public Property Designer2Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2Address2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2Address2Column) = Value
            End Set
        End Property
        Public Property Designer2Tel() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2TelColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2TelColumn) = Value
            End Set
        End Property
        Public Property Designer2Books() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer2BooksColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer2BooksColumn) = Value
            End Set
        End Property
        Public Property Designer3Quolification() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer3QuolificationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer3QuolificationColumn) = Value
            End Set
        End Property
        Public Property Designer3Regist1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer3Regist1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer3Regist1Column) = Value
            End Set
        End Property
        Public Property Designer3Num1() As String
            Get
                Try
                    Return CType(Me(Me.tableTable65.Designer3Num1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableTable65.Designer3Num1Column) = Value
            End Set
        End Property
    End Class

End Class
