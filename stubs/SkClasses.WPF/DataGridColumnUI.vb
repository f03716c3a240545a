' Stand-in for the maker's SkClasses.WPF.Design.DataGridColumnUI (not to be had): the attached property
' ColumnName that names a DataGrid column, so that its saved layout (SkClasses.WPF.Gakusyu) finds it again.
Imports System.Windows

Namespace SkClasses.WPF.Design
    Public Class DataGridColumnUI
        Public Shared ReadOnly ColumnNameProperty As DependencyProperty =
            DependencyProperty.RegisterAttached("ColumnName", GetType(String), GetType(DataGridColumnUI), New PropertyMetadata(Nothing))

        Public Shared Function GetColumnName(element As DependencyObject) As String
            Return CStr(element.GetValue(ColumnNameProperty))
        End Function
    End Class
End Namespace
