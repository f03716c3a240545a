Imports System.ComponentModel

Public Class NotifiableObservableCollectionTests
    ''' <summary>
    ''' The item raises PropertyChanged for whatever name the test passes in.
    ''' </summary>
    Private Class Item
        Implements INotifyPropertyChanged
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        Public Sub Change(name As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
        End Sub
    End Class

    <Fact>
    Public Sub ForwardsItemChangesUntilTheItemIsRemoved()
        Dim first As New Item, second As New Item
        ' One item comes in through the constructor and one through Add; the changes of both are
        ' forwarded.
        Dim list As New NotifiableObservableCollection(Of Item)(New List(Of Item) From {first})
        list.Add(second)
        Dim seen As New List(Of ItemPropertyChangedEventArgs)
        AddHandler list.ItemPropertyChanged, Sub(sender, e) seen.Add(e)

        first.Change("A")
        second.Change("B")
        list.Remove(first)
        first.Change("C")
        list.Clear()
        second.Change("D")

        ' Only A and B arrive: after Remove and after Clear, the items' changes are no longer
        ' forwarded.
        Assert.Equal(2, seen.Count)
        Assert.Same(first, seen(0).Item)
        Assert.Equal("A", seen(0).PropertyName)
        Assert.Same(second, seen(1).Item)
    End Sub
End Class
