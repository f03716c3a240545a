' Reports whether a bound value is a negative number, for use as a Boolean such as a trigger
' condition. The reverse direction is not supported.
Imports System.Globalization
Imports System.Windows.Data

Public Class MinusNumericCheckConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Try
            If Not value Is Nothing AndAlso IsNumeric(value) Then
                ' Example: -0.5 or "-3" give True, while 0, Nothing and "abc" give False.
                Return CDbl(value) < 0
            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
