' Stand-in for the host's FX.DataManager_GI (not to be had): the keys of the estimate chosen with
' FX.DataOperator_GI. The host's estimate name can't be read here (its place in the file is not known to
' this stand-in), so 工事名 is the estimate file's name.
Imports System.IO

Namespace FX
    Public Class DataManager_GI
        ''' <summary>
        ''' Puts the chosen estimate's "データベースパス", "工事No", "積算No" (from prm) and "工事名"
        ''' into result.
        ''' </summary>
        Public Sub MDCDataGet(prm As Dictionary(Of String, Object), result As Dictionary(Of String, Object))
            Dim file = CStr(prm("データベースパス"))
            result("データベースパス") = file
            result("工事No") = prm("工事No")
            result("積算No") = prm("積算No")
            result("工事名") = Path.GetFileNameWithoutExtension(file)
        End Sub
    End Class
End Namespace
