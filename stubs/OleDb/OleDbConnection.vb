' Stand-in for System.Data.OleDb.OleDbConnection on machines without Jet 4 / ACE (Mono's OleDb throws
' NotImplementedException). Compiled into the app on non-Windows builds only. The Jet connection string's
' Data Source names a SQLite file, opened through Mono.Data.Sqlite; passwords and the workgroup file are
' not used by SQLite. As with Jet, a missing file is an error, not a new database.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The SQLite file that the connection string's Data Source names.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim path As String = New OleDbConnectionStringBuilder(_connectionString).DataSource
                Dim dataDirectory = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                path = path.Replace("|DataDirectory|", If(dataDirectory, AppDomain.CurrentDomain.BaseDirectory))
                Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed text, where OleDbConnection returns the provider's version string.
                Return "SQLite"
            End Get
        End Property

        ''' <summary>Closed until Open, and again once the SQLite connection is closed (also by a reader).</summary>
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim file = DataSource
            If Not IO.File.Exists(file) Then Throw New FileNotFoundException("The database file does not exist.", file)
            JetSql.Register()
            Inner = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True;Default Timeout=30")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolation level is ignored and the SQLite connection's default transaction is begun,
        ''' where OleDbConnection passes the level to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Stand-in for System.Data.OleDb.OleDbTransaction: a SQLite transaction of one connection.</summary>
    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    ''' <summary>Stand-in for System.Data.OleDb.OleDbConnectionStringBuilder: reads the keys of a connection string.</summary>
    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property DataSource As String
            Get
                Dim value As Object = Nothing
                If TryGetValue("Data Source", value) Then Return CStr(value)
                Return ""
            End Get
            Set(value As String)
                Me("Data Source") = value
            End Set
        End Property
    End Class
End Namespace
