Imports System.Collections.ObjectModel

Public Class NotifiableObservableCollection(Of T As System.ComponentModel.INotifyPropertyChanged)
    Inherits ObservableCollection(Of T)

#Region "allows to track changes of the properties of objetcs in an observablecollection"
    Public Event ItemPropertyChanged As ItemPropertyChangedEventHandler

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal collection As IEnumerable(Of T))
        MyBase.New(collection)
        ' The base constructor copies the items without raising CollectionChanged, so their
        ' handlers must be attached here or their changes would never be forwarded.
        Me.OnItemPropertyChangedHandlerInitilize()
    End Sub

    Public Sub New(ByVal list As List(Of T))
        MyBase.New(list)
        Me.OnItemPropertyChangedHandlerInitilize()
    End Sub

    ' --------------------------------------------------------------------
    ' Checks if the collection items implement the INotifyPropertyChanged.
    ' If they do, the event handler for these items is added
    Private Sub OnItemPropertyChangedHandlerInitilize()
        If (Me.Items IsNot Nothing) Then
            For Each item As System.ComponentModel.INotifyPropertyChanged In Me.Items

                'si j'arrive ici c'est que ma collection ne contient pas de propriété nulle
                'je commence donc par desenregistrer la propertychanged qui n'aurait pas dû être déclenchée dans le cas ou ma prop ne notifait pas un changement
                'j'enregstrer un handler pour ecouter sur les changements de collection
                RemoveHandler item.PropertyChanged, AddressOf Me.OnItemPropertyChanged
                ' Removing first leaves one subscription per item even when an item appears
                ' more than once in the list, so each change is forwarded once.
                AddHandler item.PropertyChanged, AddressOf Me.OnItemPropertyChanged
            Next item
        End If
    End Sub

    ' -----------------------------------------------------------------------------------
    ' ObservableCollection class triggers this event when a collection item is replaced.
    Protected Overrides Sub OnCollectionChanged(ByVal e As System.Collections.Specialized.NotifyCollectionChangedEventArgs)
        ' The base call runs first, so CollectionChanged subscribers are notified before the
        ' new items are wired.
        MyBase.OnCollectionChanged(e)

        ' If items have been added to the collection then the collection listens 
        ' to the "PropertyChanged" events fired by its items.
        If (e.NewItems IsNot Nothing) Then
            ' A Replace fills both lists, so the new item is subscribed and the old one
            ' released. A Move puts the same item in both, and this add plus the remove below
            ' leave its one subscription as it was.
            For Each newItem As System.ComponentModel.INotifyPropertyChanged In e.NewItems
                AddHandler newItem.PropertyChanged, AddressOf Me.OnItemPropertyChanged
            Next newItem
        End If

        ' If items have been removed from the collection then the collection stops 
        ' to listen to the "PropertyChanged" events fired by its items.
        If (e.OldItems IsNot Nothing) Then
            For Each OldItem As System.ComponentModel.INotifyPropertyChanged In e.OldItems
                RemoveHandler OldItem.PropertyChanged, AddressOf Me.OnItemPropertyChanged
            Next OldItem
        End If
    End Sub

    ' ---------------------------------------------------------------------------------
    ' Clearing raises a Reset notification that carries no old items, so the collection
    ' stops listening to its items here, before they are removed.
    Protected Overrides Sub ClearItems()
        Me.CheckReentrancy()
        For Each item As System.ComponentModel.INotifyPropertyChanged In Me.Items
            RemoveHandler item.PropertyChanged, AddressOf Me.OnItemPropertyChanged
        Next item
        MyBase.ClearItems()
    End Sub

    ' --------------------------------------------------------------------
    ' Handles the "PropertyChanged" event of a collection item.  
    ' It raises a new "ItemPropertyChanged" event for the collection 
    ' to notify all the other subscribers that an item of the collection has changed.
    ' The subscribers of the "ItemPropertyChanged" event can easily identify the item in the collection
    ' that has been changed because the item is passed as a parameter of the event
    Private Sub OnItemPropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
        ' The item becomes the args' Item and the collection the sender. A null or empty
        ' PropertyName passes through unchanged.
        RaiseEvent ItemPropertyChanged(Me, New ItemPropertyChangedEventArgs(sender, e.PropertyName))
    End Sub
#End Region

End Class
