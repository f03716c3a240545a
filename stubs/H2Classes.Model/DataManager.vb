' Stand-in for the maker's H2Classes.Model.DataManager_Sagyo and DataManager_Sekkeisyo (not to be had):
' the update lock on one estimate (設計書No, 積算No) of a database, which keeps the host (VB6) and this
' program from updating it at the same time. The lock is a file next to the database named by the
' connection string's Data Source ("<database>.<設計書No>_<積算No>.lock"), so other processes see it.
Imports System.Data.Common
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

Namespace H2Classes.Model
    ''' <summary>The work database (作業).</summary>
    Public Class DataManager_Sagyo
        Inherits DataManager_Base
        Public Sub New(connectionString As String)
            MyBase.New(connectionString)
        End Sub
    End Class

    ''' <summary>The estimate database (設計書).</summary>
    Public Class DataManager_Sekkeisyo
        Inherits DataManager_Base
        Public Sub New(connectionString As String)
            MyBase.New(connectionString)
        End Sub
    End Class

    Public MustInherit Class DataManager_Base
        Private ReadOnly _databasePath As String

        Protected Sub New(connectionString As String)
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            _databasePath = CStr(builder("Data Source"))
        End Sub

        Private Function LockPath(sekkeisyoNo As Integer, sekisanNo As Integer) As String
            Return String.Format("{0}.{1}_{2}.lock", _databasePath, sekkeisyoNo, sekisanNo)
        End Function

        ''' <summary>
        ''' Takes the estimate's update lock. While another holds it, waits waitMilliseconds between
        ''' attempts, at most tries attempts in all; False when the lock stayed taken.
        ''' </summary>
        Public Function VB6MDB更新排他Check(sekkeisyoNo As Integer, sekisanNo As Integer, waitMilliseconds As Integer, tries As Integer) As Boolean
            Dim path = LockPath(sekkeisyoNo, sekisanNo)
            For attempt = 1 To Math.Max(tries, 1)
                Try
                    Using lockFile As New FileStream(path, FileMode.CreateNew, FileAccess.Write)
                        Dim owner = System.Text.Encoding.UTF8.GetBytes(String.Format("{0} {1:yyyy/MM/dd HH:mm:ss}", Process.GetCurrentProcess().Id, DateTime.Now))
                        lockFile.Write(owner, 0, owner.Length)
                    End Using
                    Return True
                Catch ex As IOException When File.Exists(path)
                    If attempt < tries Then Thread.Sleep(waitMilliseconds)
                End Try
            Next
            Return False
        End Function

        ''' <summary>Releases the estimate's update lock; True when no lock remains.</summary>
        Public Function VB6MDB更新排他Delete(sekkeisyoNo As Integer, sekisanNo As Integer) As Boolean
            Dim path = LockPath(sekkeisyoNo, sekisanNo)
            File.Delete(path)
            Return Not File.Exists(path)
        End Function
    End Class
End Namespace
