' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono has no OleDb provider.
' The command hands its text to SQLite as it is (SQLite reads Access's [brackets] too) and binds
' its parameters to the ? markers by position, each by the type of its value (a Decimal or Single
' as a Double).

Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Each execute builds a fresh SQLite command from this text, binding only each parameter's
    ''' Value to the ? markers in order; names and declared types play no part.
    ''' </summary>
    Friend Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Bind("ExecuteNonQuery").ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Bind("ExecuteScalar").ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Bind("ExecuteReader").ExecuteReader(behavior)
        End Function

        ''' <summary>A SQLite command with this text and the parameters' values in order.</summary>
        Private Function Bind(ByVal verb As String) As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException(verb & ": Connection property has not been initialized.")
            Dim c As SqliteCommand = _connection.NewCommand(verb)
            c.CommandText = CommandText
            c.CommandTimeout = CommandTimeout
            For Each p As OleDbParameter In _parameters
                Dim v As Object = p.Value
                If v Is Nothing Then
                    v = DBNull.Value
                ElseIf TypeOf v Is Decimal OrElse TypeOf v Is Single Then
                    ' A Decimal is sent as a Double here, so digits beyond Double precision are
                    ' lost, unlike OleDb, which passes Decimal values as they are.
                    v = Convert.ToDouble(v)
                End If
                Dim sp As New SqliteParameter()
                sp.Value = v
                c.Parameters.Add(sp)
            Next
            Return c
        End Function

        ''' <summary>
        ''' Empty in this stub, whereas OleDb's Cancel tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty in this stub, whereas OleDb's Prepare creates a prepared version of the command on
        ''' the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

End Namespace
