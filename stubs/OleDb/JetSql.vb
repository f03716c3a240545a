' Part of the OleDb stand-in (non-Windows builds only): makes SQLite read the program's Jet SQL as Jet does.
' Jet's `+` joins two texts (and gives Null when either is Null), where SQLite's `+` only adds numbers: each
' `a + b` outside quotes is run as jet_plus(a, b). Text `=` ignoring case comes from the tables' NOCASE collation.
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Friend Module JetSql
        Private _registered As Boolean

        Friend Sub Register()
            If _registered Then Return
            SqliteFunction.RegisterFunction(GetType(JetPlus))
            _registered = True
        End Sub

        ' One operand of `+`: a quoted text, a function call, a name (with its table), a number, a `?`, or a
        ' bracketed group.
        Private Const Group As String = "\((?>[^()]+|\((?<d>)|\)(?<-d>))*(?(d)(?!))\)"
        Private Const Operand As String = "(?:'(?:[^']|'')*'|\w+\s*" & Group & "|[`\[]?[\w.]+[`\]]?(?:\.[`\[]?\w+[`\]]?)?|\?|" & Group & ")"
        Private ReadOnly Plus As New Regex("(?<a>" & Operand & ")\s*\+\s*(?<b>" & Operand & ")", RegexOptions.Compiled)

        ''' <summary>The SQL with each `a + b` outside quotes written as jet_plus(a, b), left to right.</summary>
        Friend Function Translate(sql As String) As String
            If sql Is Nothing OrElse Not sql.Contains("+") Then Return sql
            Do
                Dim found = False
                Dim result = Plus.Replace(sql, Function(m)
                                                    If found OrElse IsInsideQuotes(sql, m.Index) Then Return m.Value
                                                    found = True
                                                    Return "jet_plus(" & m.Groups("a").Value & ", " & m.Groups("b").Value & ")"
                                                End Function)
                If Not found Then Return sql
                sql = result
            Loop
        End Function

        Private Function IsInsideQuotes(sql As String, index As Integer) As Boolean
            Dim quotes = 0
            For i = 0 To index - 1
                If sql(i) = "'"c Then quotes += 1
            Next
            Return quotes Mod 2 = 1
        End Function

        ''' <summary>A value as SQLite stores it: Currency (Decimal) as a number, Nothing as Null.</summary>
        Friend Function ToSqliteValue(value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Decimal Then Return CDbl(value)
            Return value
        End Function

        <SqliteFunction(Name:="jet_plus", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetPlus
            Inherits SqliteFunction

            Public Overrides Function Invoke(args() As Object) As Object
                Dim a = args(0), b = args(1)
                If a Is Nothing OrElse b Is Nothing OrElse IsDBNull(a) OrElse IsDBNull(b) Then Return DBNull.Value
                If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
                Return CDbl(a) + CDbl(b)
            End Function
        End Class
    End Module
End Namespace
