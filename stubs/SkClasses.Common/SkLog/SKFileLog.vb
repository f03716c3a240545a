' Stand-in for the maker's SkClasses.Common.SkLog.SKFileLog (not to be had): appends log lines to a text file.
Imports System.Diagnostics
Imports System.IO
Imports System.Text

Namespace SkClasses.Common.SkLog
    ''' <summary>
    ''' Appends one line per entry to strLogFile in textEncoding. Without a file name nothing is written.
    ''' </summary>
    Public Class SKFileLog
        Public strLogFile As String
        Public textEncoding As Encoding = Encoding.UTF8

        Public Sub Append(message As String, type As EventLogEntryType, Optional eventID As Integer = 0)
            If String.IsNullOrEmpty(strLogFile) Then Return
            Dim folder = Path.GetDirectoryName(strLogFile)
            If folder <> "" Then Directory.CreateDirectory(folder)
            File.AppendAllText(strLogFile, String.Format("{0:yyyy/MM/dd HH:mm:ss}" & vbTab & "{1}" & vbTab & "{2}" & vbTab & "{3}" & Environment.NewLine, DateTime.Now, type, eventID, message), textEncoding)
        End Sub
    End Class
End Namespace
