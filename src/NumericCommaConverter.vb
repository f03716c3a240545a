' Formats a number with thousands separators and up to four decimals, in one direction only.
Imports System.Windows.Data

Public Class NumericCommaConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As Globalization.CultureInfo) As Object Implements IValueConverter.Convert
        ' Zero returns the number 0 instead of formatted text, whereas 1500 becomes "1,500".
        If value = 0 Then
            Return 0
        End If

        Return Format(value, "#,0.####")
    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As Globalization.CultureInfo) As Object Implements IValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
