' Stand-in for the maker's SkClasses.Common.SkLog.SKEventLog (not to be had): the Windows event log is not
' written here; entries go to the trace listeners instead.
Imports System.Diagnostics

Namespace SkClasses.Common.SkLog
    Public Class SKEventLog
        Public Sub WriteEntry(message As String, type As EventLogEntryType, Optional eventID As Integer = 0)
            Trace.WriteLine(String.Format("{0} {1}: {2}", type, eventID, message))
        End Sub

        ''' <summary>
        ''' The form with an event category, raw data and a source name (the callers pass Nothing
        ''' for all three); the ones given are written after the message.
        ''' </summary>
        Public Sub WriteEntry(message As String, type As EventLogEntryType, eventID As Integer, category As Short, rawData As Byte(), source As String)
            If category <> 0 Then message &= " category=" & category
            If rawData IsNot Nothing Then message &= " data=" & BitConverter.ToString(rawData)
            If Not String.IsNullOrEmpty(source) Then message = source & ": " & message
            WriteEntry(message, type, eventID)
        End Sub
    End Class
End Namespace
