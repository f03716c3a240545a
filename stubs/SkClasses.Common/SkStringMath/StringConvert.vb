' Stand-in for the maker's SkClasses.Common.SkStringMath.StringConvert (not to be had): full-width /
' half-width conversions of Japanese text. The work is done by VB's StrConv with the Japanese locale
' (Mono supports VbStrConv.Wide and Narrow too); each method converts only its kind of characters.
' Nothing gives "".
Imports System.Text.RegularExpressions

Namespace SkClasses.Common.SkStringMath
    Public Class StringConvert
        Private Const Japanese As Integer = 1041
        ' Full-width letters and digits; full-width ASCII forms and the ideographic space; half-width katakana.
        Private Shared ReadOnly WideAlphanumeric As New Regex("[０-９Ａ-Ｚａ-ｚ]+")
        Private Shared ReadOnly WideAscii As New Regex("[\uFF01-\uFF5E\u3000]+")
        Private Shared ReadOnly NarrowKana As New Regex("[\uFF61-\uFF9F]+")

        ''' <summary>Full-width letters and digits to half-width; everything else stays.</summary>
        Public Function EisuHankakuHenkan(text As String) As String
            Return Convert(text, WideAlphanumeric, VbStrConv.Narrow)
        End Function

        ''' <summary>Half-width katakana (with their sound marks) to full-width; everything else stays.</summary>
        Public Function KanaZenkakuHenkan(text As String) As String
            Return Convert(text, NarrowKana, VbStrConv.Wide)
        End Function

        ''' <summary>Full-width letters, digits, symbols and spaces to half-width; kana stay.</summary>
        Public Function KanaIgaiHankakuHenkan(text As String) As String
            Return Convert(text, WideAscii, VbStrConv.Narrow)
        End Function

        ''' <summary>Every character that has a full-width form to full-width.</summary>
        Public Function Zenkaku(text As String) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Return StrConv(text, VbStrConv.Wide, Japanese)
        End Function

        Private Shared Function Convert(text As String, pattern As Regex, conversion As VbStrConv) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Return pattern.Replace(text, Function(m) StrConv(m.Value, conversion, Japanese))
        End Function
    End Class
End Namespace
