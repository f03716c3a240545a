' Maps a code string to a bitmap from the H2Classes ResourceManager. The resource name depends on
' whether the trimmed code appears in a fixed list. Nothing, blank input or any lookup failure
' yields no image.
Imports System.Globalization
Imports System.Windows.Data
Imports System.Windows.Media
Imports System.Windows.Media.Imaging

Imports H2Classes.WPF.Design

Public Class KubunImageConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Dim sokujiShiyou As String

        If value Is Nothing Then
            Return Nothing
        End If

        Dim re As New BitmapImage()
        Dim h2classesResourcemanager As ResourceManager
        h2classesResourcemanager = New ResourceManager()

        Dim image As ImageSource

        sokujiShiyou = CStr(value)

        ' Codes made only of whitespace are treated like Nothing.
        If sokujiShiyou.Trim.Length = 0 Then
            Return Nothing
        End If

        Try
            ' Contains tests for a substring, so a code like "D1" or "E5" uses the trimmed code
            ' plus "_32px". Any other code gets "32" appended to the untrimmed value.
            If "ABCDEHIJKBSD0D1D2D3D4D5E0E1E2E3E4E5".Contains(sokujiShiyou.Trim()) Then
                image = h2classesResourcemanager.CreateBitmapSource(sokujiShiyou.Trim() & "_32px")
            Else
                image = h2classesResourcemanager.CreateBitmapSource(sokujiShiyou & "32")
            End If

            Return image

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
