' Picks one image from three bound values: two codes and a Boolean switch. Both codes are first
' normalised to trimmed strings. When the switch is on and the second code is present, that code's
' "32" resource is tried first. Whenever this yields nothing, the first code's "_32px" resource is
' used. A failure at any step returns no image.
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Data
Imports System.Windows.Media

Imports H2Classes.WPF.Design

Public Class MeisaiSyuryiKubunImageMultiConverter : Implements IMultiValueConverter
    ''' <summary>
    ''' Created in the constructor and recreated in Convert if absent, so one manager serves every
    ''' call on this converter instance.
    ''' </summary>
    Private h2classesResourcemanager As ResourceManager

    Public Sub New()
        h2classesResourcemanager = New ResourceManager()
    End Sub

    Public Function Convert(values() As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IMultiValueConverter.Convert

        ' Exactly three values are required, and any other count returns no image.
        If values Is Nothing OrElse values.Length <> 3 Then
            Return Nothing
        End If

        If h2classesResourcemanager Is Nothing Then
            h2classesResourcemanager = New ResourceManager()
        End If

        Dim kubunCode1 As String
        Dim kubunCode2 As String

        Dim switchValue As Boolean
        ' Only an actual Boolean can turn the switch on. Anything else, including the string
        ' "True", counts as off.
        If values(2) IsNot Nothing AndAlso TypeOf values(2) Is Boolean Then
            switchValue = CBool(values(2))
        Else
            switchValue = False
        End If

        ' A binding supplies UnsetValue while it has no value yet, so it is handled the same as
        ' Nothing.
        If values(0) Is Nothing OrElse values(0) Is DependencyProperty.UnsetValue Then
            kubunCode1 = ""
        ElseIf TypeOf values(0) Is String Then
            kubunCode1 = CStr(values(0))
            kubunCode1 = kubunCode1.Trim()
        Else
            kubunCode1 = values(0).ToString().Trim()
        End If

        If values(1) Is Nothing OrElse values(1) Is DependencyProperty.UnsetValue Then
            kubunCode2 = ""
        ElseIf TypeOf values(1) Is String Then
            kubunCode2 = CStr(values(1))
            kubunCode2 = kubunCode2.Trim()
        Else
            kubunCode2 = values(1).ToString().Trim()
        End If

        ' With both codes blank there is nothing to look up.
        If String.IsNullOrEmpty(kubunCode1) AndAlso String.IsNullOrEmpty(kubunCode2) Then
            Return Nothing
        End If

        Dim image As ImageSource

        Try
            If Not switchValue Then
                image = Nothing
            Else
                If Not String.IsNullOrEmpty(kubunCode2) Then
                    ' The second code's lookup has its own Try, so a failure there still falls
                    ' through to the first code.
                    Try
                        image = h2classesResourcemanager.CreateBitmapSource(kubunCode2 & "32")
                    Catch ex As Exception
                        image = Nothing
                    End Try
                Else
                    image = Nothing
                End If
            End If
            ' Example: with switch True and codes "A" and "X", "X32" is tried first. If that
            ' fails, "A_32px" is returned.
            If image Is Nothing Then
                If String.IsNullOrEmpty(kubunCode1) Then
                    image = Nothing
                Else
                    image = h2classesResourcemanager.CreateBitmapSource(kubunCode1 & "_32px")
                End If
            End If
            Return image
        Catch ex2 As Exception
            Return Nothing
        End Try
    End Function

    Public Function ConvertBack(value As Object, targetTypes() As Type, parameter As Object, culture As CultureInfo) As Object() Implements IMultiValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
