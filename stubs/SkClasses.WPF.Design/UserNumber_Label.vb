' Stand-in for the maker's SkClasses.WPF.Design.UserNumber_Label (not to be had): a step-number label.
' It shows its UserLabel (e.g. "No.1"); VM holds the view model the caller hands it.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Data

Namespace SkClasses.WPF.Design
    Public Class UserNumber_Label
        Inherits UserControl

        Public Shared ReadOnly UserLabelProperty As DependencyProperty =
            DependencyProperty.Register("UserLabel", GetType(String), GetType(UserNumber_Label), New PropertyMetadata(""))
        Public Shared ReadOnly VMProperty As DependencyProperty =
            DependencyProperty.Register("VM", GetType(Object), GetType(UserNumber_Label), New PropertyMetadata(Nothing))

        Public Sub New()
            Dim text As New TextBlock With {.FontWeight = FontWeights.Bold, .VerticalAlignment = VerticalAlignment.Center}
            text.SetBinding(TextBlock.TextProperty, New Binding("UserLabel") With {.Source = Me})
            Content = text
        End Sub

        ''' <summary>The text shown, e.g. "No.1".</summary>
        Public Property UserLabel As String
            Get
                Return CStr(GetValue(UserLabelProperty))
            End Get
            Set(value As String)
                SetValue(UserLabelProperty, value)
            End Set
        End Property

        ''' <summary>The view model the caller hands the label.</summary>
        Public Property VM As Object
            Get
                Return GetValue(VMProperty)
            End Get
            Set(value As Object)
                SetValue(VMProperty, value)
            End Set
        End Property
    End Class
End Namespace
