' The host's part of a call: HostExample <mode> <data file> <sekkeisyono> <sekisanno> [key=value ...]
' fills a Scripting.Dictionary with the parameters, calls the entry of ItiranhyoYobidashi that the mode
' belongs to, and prints the return value and sentakuresult.
Module Program
    <STAThread>
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.WriteLine("HostExample <mode> <data file> <sekkeisyono> <sekisanno> [key=value ...]")
            Return 2
        End If
        Dim prm As New Scripting.Dictionary
        prm("mode") = args(0)
        prm("data") = args(1)
        prm("sekkeisyono") = args(2)
        prm("sekisanno") = args(3)
        For Each pair In args.Skip(4)
            Dim i = pair.IndexOf("="c)
            If i > 0 Then prm(pair.Substring(0, i)) = pair.Substring(i + 1)
        Next

        Dim entry As New DORVEVIA.Sentaku.ItiranhyoYobidashi
        Dim result As String
        Select Case args(0)
            Case "広島低入札"
                result = entry.GetTankaTyosei(prm).ToString()
            Case "広島低入札経費調整", "経費区分編集"
                result = entry.GetKeihiTyosei(prm).ToString()
            Case Else
                result = String.Join(",", entry.GetItiranhyoLinkMeisai(prm))
        End Select
        Console.WriteLine("return: " & result)
        Console.WriteLine("sentakuresult: " & CStr(prm("sentakuresult")))
        Return 0
    End Function
End Module
