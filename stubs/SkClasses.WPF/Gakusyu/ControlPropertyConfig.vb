' Stand-in for the maker's SkClasses.WPF.Gakusyu.ControlPropertyConfig (not to be had): one remembered
' layout value (学習: the program learns the user's layout), e.g. a window's Width or a grid column's
' DisplayIndex, for one view and mode. Two entries with the same fields are equal.

Namespace SkClasses.WPF.Gakusyu
    Public Class ControlPropertyConfig
        Public Property ViewName As String
        Public Property Mode As String
        ''' <summary>The window or control (its Name; a window without one: its type name).</summary>
        Public Property ControlName As String
        ''' <summary>The grid column (see ControlConfigManager.ColumnKey); empty for a window.</summary>
        Public Property ColumnName As String
        Public Property PropertyName As String
        Public Property Value As String

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim other = TryCast(obj, ControlPropertyConfig)
            Return other IsNot Nothing AndAlso other.ViewName = ViewName AndAlso other.Mode = Mode AndAlso other.ControlName = ControlName AndAlso
                other.ColumnName = ColumnName AndAlso other.PropertyName = PropertyName AndAlso other.Value = Value
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return String.Join(vbTab, ViewName, Mode, ControlName, ColumnName, PropertyName, Value).GetHashCode()
        End Function
    End Class
End Namespace
