Namespace Collections

    ''' <summary>
    ''' A collection that raises an event for each addition or removal of an item and for clearing
    ''' the whole collection.
    ''' </summary>
    Public Interface iEventedCollection(Of t, eventArguments As iCollectionItemEventArgs(Of t))
        Inherits ICollection(Of t)
        Event ItemAdded As ItemAddedRemovedHandler(Of t, eventArguments)
        Event ItemRemoved As ItemAddedRemovedHandler(Of t, eventArguments)
        Event Cleared As ClearedEventHandler
    End Interface

    ''' <summary>
    ''' Fixes the argument type to the plain item event arguments.
    ''' </summary>
    Public Interface iEventedCollection(Of t)
        Inherits iEventedCollection(Of t, iCollectionItemEventArgs(Of t))
    End Interface

End Namespace
