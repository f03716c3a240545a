Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Test helper: SQLite files in place of the program's .mdb files, read by the app's OleDb stand-in.
''' </summary>
Friend Module SqliteFiles
    ''' <summary>
    ''' A new file with one table per DataTable (its name and columns; text compared ignoring case, as in
    ''' Jet) holding the table's rows. Returns a Jet connection string whose Data Source names the file.
    ''' </summary>
    Function Create(ParamArray tables As DataTable()) As String
        Dim file = Path.Combine(Path.GetTempPath(), "sentaku-" & Guid.NewGuid().ToString("N") & ".mdb")
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            For Each table In tables
                Dim columns = table.Columns.Cast(Of DataColumn)()
                Execute(connection, String.Format("CREATE TABLE `{0}` ({1})", table.TableName,
                        String.Join(", ", columns.Select(Function(c) String.Format("`{0}` {1}", c.ColumnName, SqlType(c.DataType))))))
                Dim insert = String.Format("INSERT INTO `{0}` VALUES ({1})", table.TableName, String.Join(", ", columns.Select(Function(c) "?")))
                For Each row As DataRow In table.Rows
                    Execute(connection, insert, row.ItemArray)
                Next
            Next
        End Using
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & file & """;Jet OLEDB:Database Password=test"
    End Function

    ''' <summary>The rows that a SELECT reads from the file that the connection string names.</summary>
    Function Query(connectionString As String, sql As String) As DataTable
        Dim builder As New Data.Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
        Using connection As New SqliteConnection("Data Source=" & CStr(builder("Data Source")))
            connection.Open()
            Dim result As New DataTable
            result.Load(New SqliteCommand(sql, connection).ExecuteReader())
            Return result
        End Using
    End Function

    Private Sub Execute(connection As SqliteConnection, sql As String, ParamArray values As Object())
        Using command As New SqliteCommand(sql, connection)
            For Each value In values
                command.Parameters.Add(New SqliteParameter With {.Value = If(TypeOf value Is Decimal, CDbl(value), value)})
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The declared type that makes Mono.Data.Sqlite read a value back as the column's type.</summary>
    Private Function SqlType(type As Type) As String
        If type Is GetType(Byte()) Then Return "BLOB"
        Select Case Type.GetTypeCode(type)
            Case TypeCode.Byte : Return "TINYINT"
            Case TypeCode.Int16 : Return "SMALLINT"
            Case TypeCode.Int32 : Return "INT"
            Case TypeCode.Int64 : Return "INTEGER"
            Case TypeCode.Single : Return "REAL"
            Case TypeCode.Double : Return "DOUBLE"
            Case TypeCode.Decimal : Return "CURRENCY"
            Case TypeCode.Boolean : Return "BIT"
            Case TypeCode.DateTime : Return "DATETIME"
            Case Else : Return "TEXT COLLATE NOCASE"
        End Select
    End Function
End Module
