Public Class ItemPropertyChangedEventArgs
    Inherits System.ComponentModel.PropertyChangedEventArgs
    Private _item As Object

    Public Sub New(ByVal sender As Object, ByVal PropertyName As String)
        MyBase.New(PropertyName)
        ' This is the collection item that raised PropertyChanged, not the collection that
        ' relays it.
        _item = sender
    End Sub

    ' Read-only property that can be used to identify
    ' the item associated with the event
    Public ReadOnly Property Item As Object
        Get
            Return _item
        End Get
    End Property
End Class
