' Turns a numeric level into a left indent: the bound value times the converter parameter becomes
' the left edge of a Thickness, with the other three edges zero. Only the forward direction is
' supported.
Imports System.Globalization
Imports System.Windows.Data
Imports System.Windows

Public Class KeihiLevelMargeConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Try
            If Not IsNumeric(value) OrElse Not IsNumeric(parameter) Then
                Return 0
            End If

            ' Example: value 2 and parameter 20 give Thickness(40,0,0,0). If either input is
            ' non-numeric, 0 is returned instead.
            Return New Thickness(CDbl(value * parameter), 0, 0, 0)


        Catch ex As Exception
            Throw
        End Try

    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
