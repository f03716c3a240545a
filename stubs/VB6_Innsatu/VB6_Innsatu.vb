' Stand-in for the host's print component VB6_Innsatu (印刷; not to be had): instead of printing, it writes
' the parameters and the text it is given to a text file, (temp)\CalvaNor\Innsatu\<モード>_<time>.txt.
Imports System.IO
Imports System.Text

Public Class VB6_Innsatu
    ''' <summary>
    ''' Prints prm("text") (tab-separated rows) under the header of the other entries (モード, data,
    ''' sekkeisyono, ...).
    ''' </summary>
    Public Sub Show_Innsatu(prm As Scripting.Dictionary)
        Dim folder = Path.Combine(Path.GetTempPath(), "CalvaNor", "Innsatu")
        Directory.CreateDirectory(folder)
        Dim page As New StringBuilder
        For Each key In prm.Keys()
            If CStr(key) <> "text" Then page.AppendLine(key & "=" & CStr(prm(key)))
        Next
        page.AppendLine()
        page.Append(CStr(prm("text")))
        File.WriteAllText(Path.Combine(folder, String.Format("{0}_{1:yyyyMMddHHmmssfff}.txt", prm("モード"), DateTime.Now)), page.ToString(), Encoding.UTF8)
    End Sub
End Class
