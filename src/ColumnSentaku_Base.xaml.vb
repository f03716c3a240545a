' Adds no members of its own to this code-behind class.
Imports SkClasses.WPF
Public Class ColumnSentaku_Base

End Class
