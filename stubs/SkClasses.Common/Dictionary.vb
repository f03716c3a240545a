' Stand-in for the maker's SkClasses.Common.Dictionary (not to be had): helpers for the parameter
' dictionaries that the host hands over, as a .NET Dictionary(Of String, Object) or as a COM
' Scripting.Dictionary.

Namespace SkClasses.Common
    Public Class Dictionary
        ''' <summary>The value stored under key, or defaultValue when the key is missing.</summary>
        Public Function ValueGet(dic As System.Collections.Generic.Dictionary(Of String, Object), key As String, defaultValue As Object) As Object
            Dim value As Object = Nothing
            If dic.TryGetValue(key, value) Then Return value
            Return defaultValue
        End Function

        ''' <summary>Stores value under key, adding the key or overwriting its value.</summary>
        Public Sub ValueSet(dic As System.Collections.Generic.Dictionary(Of String, Object), key As String, value As Object)
            dic(key) = value
        End Sub

        ''' <summary>A new .NET dictionary holding every key (as text) and item of sdic.</summary>
        Public Function ConvertFromScriptingDictionary(sdic As Global.Scripting.Dictionary) As System.Collections.Generic.Dictionary(Of String, Object)
            Dim result As New System.Collections.Generic.Dictionary(Of String, Object)
            For Each key In sdic.Keys()
                result(CStr(key)) = sdic(key)
            Next
            Return result
        End Function

        ''' <summary>A new Scripting.Dictionary holding every key and value of dic.</summary>
        Public Function ConvertToScriptingDictionary(dic As System.Collections.Generic.Dictionary(Of String, Object)) As Global.Scripting.Dictionary
            Dim result As New Global.Scripting.Dictionary
            For Each pair In dic
                result.Add(pair.Key, pair.Value)
            Next
            Return result
        End Function
    End Class
End Namespace
