' Stand-in for the maker's SkClasses.Common.Access (not to be had): builds the OLE DB connection strings
' of the Access (Jet 4) databases and tells whether a table exists in one.
' Where the program's OleDb stand-in is built in (non-Windows, SQLITE), it opens the file named by "Data Source"
' as a SQLite file, so TableExists reads that file through Mono.Data.Sqlite; on Windows it reads the .mdb
' through the framework's OleDb.
Imports System.Data.Common
#If SQLITE Then
Imports Mono.Data.Sqlite
#Else
Imports System.Data.OleDb
#End If

Namespace SkClasses.Common
    Public Class Access
        ''' <summary>
        ''' Connection string of a Jet 4 database: the file mdbPath, the workgroup file mdwPath, the
        ''' database password and the workgroup user with its password. Empty parts are left out.
        ''' </summary>
        Public Function ConnectionStringGet_Jet4(mdbPath As String, mdwPath As String, password As String, userID As String, userPassword As String) As String
            Return Build("Microsoft.Jet.OLEDB.4.0", mdbPath, mdwPath, password, userID, userPassword)
        End Function

        ''' <summary>The same for the given OLE DB provider, without a workgroup user password.</summary>
        Public Function Get_ConnectionString(provider As String, mdbPath As String, mdwPath As String, password As String, userID As String) As String
            Return Build(provider, mdbPath, mdwPath, password, userID, "")
        End Function

        Private Shared Function Build(provider As String, mdbPath As String, mdwPath As String, password As String, userID As String, userPassword As String) As String
            Dim builder As New DbConnectionStringBuilder
            builder("Provider") = provider
            builder("Data Source") = mdbPath
            If Not String.IsNullOrEmpty(mdwPath) Then builder("Jet OLEDB:System database") = mdwPath
            If Not String.IsNullOrEmpty(password) Then builder("Jet OLEDB:Database Password") = password
            If Not String.IsNullOrEmpty(userID) Then builder("User ID") = userID
            If Not String.IsNullOrEmpty(userPassword) Then builder("Password") = userPassword
            Return builder.ConnectionString
        End Function

        ''' <summary>
        ''' True when the database named by the connection string's Data Source holds a table of
        ''' that name (compared without case, as Jet does).
        ''' </summary>
        Public Function TableExists(tableName As String, connectionString As String) As Boolean
#If Not SQLITE Then
            Using conn As New OleDbConnection(connectionString)
                conn.Open()
                Return conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, {Nothing, Nothing, tableName, "TABLE"}).Rows.Count > 0
            End Using
#Else
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim sqlite As New DbConnectionStringBuilder
            sqlite("Data Source") = jet("Data Source")
            sqlite("Read Only") = True
            Using conn As New SqliteConnection(sqlite.ConnectionString)
                conn.Open()
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name = @name COLLATE NOCASE"
                    cmd.Parameters.AddWithValue("@name", tableName)
                    Return CLng(cmd.ExecuteScalar()) > 0
                End Using
            End Using
#End If
        End Function
    End Class
End Namespace
