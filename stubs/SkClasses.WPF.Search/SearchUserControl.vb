' Stand-in for the maker's SkClasses.WPF.Search.Views.SearchUserControl (not to be had): a search box.
' Its text is bound to "_search.SearchTerm" of the inherited DataContext (the list view models keep
' their SearchViewModel there), so typing filters the list; the clear button empties the box.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Data

Namespace SkClasses.WPF.Search.Views
    Public Class SearchUserControl
        Inherits UserControl

        Public Shared ReadOnly ClearButtonVisibilityProperty As DependencyProperty =
            DependencyProperty.Register("ClearButtonVisibility", GetType(Boolean), GetType(SearchUserControl),
                                        New PropertyMetadata(False, AddressOf OnClearButtonVisibilityChanged))

        Private ReadOnly _textBox As New TextBox With {.MinWidth = 160, .VerticalContentAlignment = VerticalAlignment.Center}
        Private ReadOnly _clearButton As New Button With {.Content = "×", .Width = 22, .Visibility = Visibility.Collapsed}

        Public Sub New()
            _textBox.SetBinding(TextBox.TextProperty, New Binding("_search.SearchTerm") With {.UpdateSourceTrigger = UpdateSourceTrigger.PropertyChanged})
            AddHandler _clearButton.Click, Sub() _textBox.Clear()
            Dim panel As New DockPanel
            DockPanel.SetDock(_clearButton, Dock.Right)
            panel.Children.Add(_clearButton)
            panel.Children.Add(_textBox)
            Content = panel
        End Sub

        ''' <summary>Whether the clear button is shown.</summary>
        Public Property ClearButtonVisibility As Boolean
            Get
                Return CBool(GetValue(ClearButtonVisibilityProperty))
            End Get
            Set(value As Boolean)
                SetValue(ClearButtonVisibilityProperty, value)
            End Set
        End Property

        Private Shared Sub OnClearButtonVisibilityChanged(d As DependencyObject, e As DependencyPropertyChangedEventArgs)
            DirectCast(d, SearchUserControl)._clearButton.Visibility = If(CBool(e.NewValue), Visibility.Visible, Visibility.Collapsed)
        End Sub
    End Class
End Namespace
