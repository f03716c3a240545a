' Stand-in for System.Data.OleDb.OleDbCommand on machines without Jet 4 / ACE: runs the program's SQL on the
' SQLite file of its OleDbConnection, binding the parameters by position to the `?` marks as OLE DB does.
' Compiled into the app on non-Windows builds only.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>The SQLite command for this command's text, with the parameters' values in order.</summary>
        Private Function CreateSqliteCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            If CommandType <> CommandType.Text Then Throw New NotSupportedException("Only text commands are supported.")
            Dim command As New SqliteCommand(JetSql.Translate(CommandText), _connection.Inner)
            ' OleDbCommand throws when its connection has a pending transaction that the command's
            ' Transaction does not name; this stub makes no such check and runs the command on the
            ' SQLite connection.
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Inner
            For Each parameter As OleDbParameter In _parameters
                ' Only each parameter's value reaches SQLite: OleDbType, Size and Direction are
                ' dropped, so an output parameter gets nothing back, unlike OleDbCommand, which
                ' binds with them.
                command.Parameters.Add(New SqliteParameter With {.Value = JetSql.ToSqliteValue(parameter.Value)})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = CreateSqliteCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = CreateSqliteCommand()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return CreateSqliteCommand().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Does nothing, unlike OleDbCommand, which tries to cancel a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class
End Namespace
