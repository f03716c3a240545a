' Converts in both directions so that anything IsNumeric rejects, such as Nothing or "abc",
' becomes 0. Numeric values, including numeric strings like "12", pass through unchanged.
Imports System.Globalization
Imports System.Windows.Data

Public Class IsNotNumericToZeroConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Try
            If Not IsNumeric(value) Then
                Return 0
            End If

            ' The original object is returned as it is, so a string "12" stays a string rather
            ' than becoming a number.
            Return value

        Catch ex As Exception
            Throw
        End Try


    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Try
            If Not IsNumeric(value) Then
                Return 0
            End If

            Return value

        Catch ex As Exception
            Throw
        End Try

    End Function

End Class
