''' <summary>
''' Delegate signature for handlers that receive the raising object and an
''' ItemPropertyChangedEventArgs.
''' </summary>
Public Delegate Sub ItemPropertyChangedEventHandler(sender As Object, args As ItemPropertyChangedEventArgs)
