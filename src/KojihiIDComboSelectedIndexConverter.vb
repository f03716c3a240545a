' Shifts a number by one between the source and a combo box's SelectedIndex: Convert adds one and
' ConvertBack subtracts one.
Imports System.Globalization
Imports System.Windows.Data

Public Class KojihiIDComboSelectedIndexConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Try
            If Not IsNumeric(value) Then
                Return 0
            End If

            ' Example: source 0 shows as index 1. A non-numeric source selects index 0.
            Return value + 1

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Try
            ' SelectedIndex -1 means nothing is selected and maps to 0, while index 3 maps back to
            ' 2.
            If value = -1 Then
                Return 0
            End If
            Return value - 1

        Catch ex As Exception
            Throw
        End Try
    End Function
End Class
