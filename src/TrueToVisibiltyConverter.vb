' Shows an element when the bound value is True and collapses it otherwise, so the hidden element
' takes no layout space.
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Data

Public Class TrueToVisibiltyConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        ' The value is coerced to Boolean through late binding, so the string "True" also shows
        ' the element.
        If value Then
            Return Visibility.Visible
        Else
            Return Visibility.Collapsed
        End If
    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
