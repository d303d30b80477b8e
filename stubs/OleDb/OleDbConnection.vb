' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono has no OleDb provider.
' "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\X.mdb" opens data/X.mdb (relative to the
' working directory) as a SQLite file; where the file is missing it is made from the schema
' script of the same name beside it (data/X.sql).

Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        ' SQLite commands made on this connection, finalized when it closes.
        Private ReadOnly _commands As New Generic.List(Of SqliteCommand)

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If _inner IsNot Nothing Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                ' The string is stored without being parsed, unlike OleDbConnection, which throws
                ' ArgumentException when a string without a Provider keyword is set.
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>The Data Source of the connection string, as a path of this system.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder()
                b.ConnectionString = _connectionString
                Dim source As Object = Nothing
                If Not b.TryGetValue("Data Source", source) Then Return ""
                Return CStr(source).Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This returns the SQLite library's version even while the connection is closed,
                ' unlike OleDbConnection, which throws InvalidOperationException when closed and
                ' otherwise reports the provider's version.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If _inner IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            If _connectionString = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim file As String = Path.GetFullPath(DataSource)
            If Not IO.File.Exists(file) Then CreateFromSchema(file)
            Dim c As New SqliteConnection(Link(file))
            c.Open()
            _inner = c
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _inner Is Nothing Then Return
            For Each c As SqliteCommand In _commands
                c.Dispose()
            Next
            _commands.Clear()
            _inner.Close()
            _inner.Dispose()
            _inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        ''' <summary>A SQLite command on the open connection (the caller fills it in).</summary>
        Friend Function NewCommand(ByVal verb As String) As SqliteCommand
            If _inner Is Nothing Then Throw New InvalidOperationException(verb & " requires an open and available Connection. The connection's current state is closed.")
            Dim c As SqliteCommand = _inner.CreateCommand()
            _commands.Add(c)
            Return c
        End Function

        Private Shared Function Link(ByVal file As String) As String
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = file
            b.Version = 3
            Return b.ConnectionString
        End Function

        ''' <summary>Makes the database file from data\X.sql beside data\X.mdb.</summary>
        Private Shared Sub CreateFromSchema(ByVal file As String)
            Dim schema As String = Path.ChangeExtension(file, ".sql")
            If Not IO.File.Exists(schema) Then Throw New FileNotFoundException("Could not find file '" & file & "'.", file)
            Try
                Using c As New SqliteConnection(Link(file))
                    c.Open()
                    Using cmd As SqliteCommand = c.CreateCommand()
                        cmd.CommandText = IO.File.ReadAllText(schema, Text.Encoding.UTF8)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch
                IO.File.Delete(file)
                Throw
            End Try
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Every transaction request fails here, unlike OleDbConnection, which starts an
            ' OleDbTransaction on an open connection.
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim c As New OleDbCommand()
            c.Connection = Me
            Return c
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
