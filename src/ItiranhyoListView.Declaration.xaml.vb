Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Documents

''' <summary>一覧表表示のサブウィンドウ</summary>
''' <remarks></remarks>
Partial Public Class ItiranhyoListView

    Inherits Window

    Implements IDisposable

End Class
