' Stand-in for the maker's SkClasses.Common.SkStringMath.SkStringData (not to be had): reads and writes
' the "key=value;key=value" parameter lists that the program keeps in text fields.

Namespace SkClasses.Common.SkStringMath
    Public Class SkStringData
        ''' <summary>
        ''' The value of the first entry whose whole key is key (the text after "key="), or "" when
        ''' there is none. Keys are compared ignoring case.
        ''' </summary>
        Public Function PrmGet(text As String, key As String, Optional separator As String = ";") As String
            If String.IsNullOrEmpty(text) Then Return ""
            For Each entry In text.Split(New String() {separator}, StringSplitOptions.None)
                If entry.StartsWith(key & "=", StringComparison.OrdinalIgnoreCase) Then Return entry.Substring(key.Length + 1)
            Next
            Return ""
        End Function

        ''' <summary>
        ''' text with the entry keyValue ("key=value") in place of the first entry of that key (ignoring case), or
        ''' added at the end when the key is not there.
        ''' </summary>
        Public Function PrmSet(text As String, keyValue As String, Optional separator As String = ";") As String
            If String.IsNullOrEmpty(text) Then Return keyValue
            Dim prefix = keyValue.Substring(0, keyValue.IndexOf("="c) + 1)
            Dim entries = text.Split(New String() {separator}, StringSplitOptions.None)
            For i = 0 To entries.Length - 1
                If entries(i).StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then
                    entries(i) = keyValue
                    Return String.Join(separator, entries)
                End If
            Next
            Return If(text.EndsWith(separator), text, text & separator) & keyValue
        End Function

        ''' <summary>
        ''' A value of a serialized settings dictionary: entries "section:key=value" separated by
        ''' commas (a comma inside a value is written as the token [カンマ] and stays so). Returns the
        ''' value of key in section, or "" when it is not there.
        ''' </summary>
        Public Function Get_dicserializeValue(text As String, section As String, key As String) As String
            Return PrmGet(text, section & ":" & key, ",")
        End Function

        ''' <summary>
        ''' Turns the tokens that stand for the list's own separators back into the characters:
        ''' [カンマ] "," [セミコロン] ";" [イコール] "=" [改行] a line break. Nothing gives "".
        ''' </summary>
        Public Function KeywordHenkanToKey(text As String) As String
            If text Is Nothing Then Return ""
            Return text.Replace("[カンマ]", ",").Replace("[セミコロン]", ";").Replace("[イコール]", "=").Replace("[改行]", vbCrLf)
        End Function
    End Class
End Namespace
