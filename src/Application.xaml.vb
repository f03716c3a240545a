Imports System.Diagnostics
Imports System.IO
Imports System.Windows
Imports H2Classes
Imports H2Classes.Model
Imports SkClasses.Common.SkLog

Public Class Application
    Inherits System.Windows.Application
    Public myEventlog As SKEventLog = New SKEventLog
    Public myFileLog As SKFileLog = New SKFileLog
    ''' <summary>
    ''' Startup picks the first window, stores the logs where other code can reach them and creates
    ''' the log folder. Any failure here is written to both logs and startup continues.
    ''' </summary>
    Public Sub Application_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
        ' The developer window opens in place of the list window when an argument names it.
        If e.Args.Contains("MainWindow.xaml") Then StartupUri = New Uri("MainWindow.xaml", UriKind.Relative)
        Try

            ' Other code can fetch the loggers by these keys without a reference to this
            ' class.
            Application.Current.Properties("myEventlog") = myEventlog
            Application.Current.Properties("myFileLog") = myFileLog
            ' CreateDirectory also creates the missing CalvaNor parent folder.
            If Not Directory.Exists(Path.GetTempPath & "CalvaNor\" & My.Application.Info.ProductName) Then
                My.Computer.FileSystem.CreateDirectory(Path.GetTempPath & "CalvaNor\" & My.Application.Info.ProductName)
            End If

            myFileLog.strLogFile = Global_Variable.GetLogFilePath
            ' Log text is written in Shift_JIS.
            myFileLog.textEncoding = System.Text.Encoding.GetEncoding("shift_jis")
        Catch eLog As Exception
            myEventlog.WriteEntry(eLog.ToString, EventLogEntryType.Warning)
            myFileLog.Append(eLog.ToString, EventLogEntryType.Warning)
        End Try
    End Sub
    Public Sub Application_Exit(sender As Object, e As ExitEventArgs) Handles Me.Exit
        Try
            Application.Current.Shutdown()
        Catch eLog As Exception
            myEventlog.WriteEntry(eLog.ToString, EventLogEntryType.Warning)
            myFileLog.Append(eLog.ToString, EventLogEntryType.Warning)
        End Try
    End Sub
End Class
