' Stand-in for COM's Scripting Runtime type Scripting.Dictionary (the host passes one in; there is no COM
' on this machine): a key/item store backed by a .NET dictionary, with the members the program calls.

Namespace Scripting
    Public Class Dictionary
        Private ReadOnly _items As New System.Collections.Generic.Dictionary(Of Object, Object)

        ''' <summary>Adds a new key; a key that is already there is an error.</summary>
        Public Sub Add(key As Object, item As Object)
            _items.Add(key, item)
        End Sub

        ''' <summary>
        ''' The item stored under key. Reading a missing key adds it with an empty item, as the
        ''' COM type does; writing one adds it.
        ''' </summary>
        Default Public Property Item(key As Object) As Object
            Get
                Dim value As Object = Nothing
                If Not _items.TryGetValue(key, value) Then _items.Add(key, Nothing)
                Return value
            End Get
            Set(value As Object)
                _items(key) = value
            End Set
        End Property

        ''' <summary>The keys in the order they were added.</summary>
        Public Function Keys() As Object()
            Return _items.Keys.ToArray()
        End Function

        Public Sub RemoveAll()
            _items.Clear()
        End Sub
    End Class
End Namespace
