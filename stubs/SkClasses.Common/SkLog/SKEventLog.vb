' Stand-in for the maker's SkClasses.Common.SkLog.SKEventLog (not to be had): the Windows event log is not
' written here; entries go to the trace listeners instead.
Imports System.Diagnostics

Namespace SkClasses.Common.SkLog
    Public Class SKEventLog
        Public Sub WriteEntry(message As String, type As EventLogEntryType, Optional eventID As Integer = 0)
            Trace.WriteLine(String.Format("{0} {1}: {2}", type, eventID, message))
        End Sub
    End Class
End Namespace
