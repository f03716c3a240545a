Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Documents
Imports System.Windows.Shapes

Partial Public Class ItiranhyoListView
    Inherits System.Windows.Window

End Class
