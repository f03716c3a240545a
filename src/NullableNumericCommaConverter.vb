' Formats numbers with thousands separators and up to four decimals, showing Nothing or
' non-numeric values as empty. In the other direction it parses edited text back to Decimal.
Imports System.Windows.Data

Public Class NullableNumericCommaConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As Globalization.CultureInfo) As Object Implements IValueConverter.Convert
        If value Is Nothing Then
            Return Nothing

        ElseIf Not IsNumeric(value) Then
            Return Nothing

        ElseIf value = 0 Then
            Return 0
        End If

        ' Example: 1234.56789 becomes "1,234.5679" in a culture using comma grouping. Zero is
        ' returned as the number 0 rather than text.
        Return Format(value, "#,0.####")
    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As Globalization.CultureInfo) As Object Implements IValueConverter.ConvertBack
        Dim retValue As Decimal
        ' Text that is not a valid Decimal sends Nothing back to the source.
        If Decimal.TryParse(value, retValue) Then
            Return retValue
        End If
        Return Nothing
    End Function
End Class
