Namespace Collections

    Public Interface iEventedList(Of t, eventArguments As iListItemEventArgs(Of t))
        Inherits IList(Of t)
        Event ItemAdded As ItemAddedRemovedHandler(Of t, eventArguments)
        Event ItemRemoved As ItemAddedRemovedHandler(Of t, eventArguments)
        Event Cleared As ClearedEventHandler
    End Interface

    Public Interface iEventedList(Of t)
        Inherits iEventedList(Of t, iListItemEventArgs(Of t))
    End Interface

End Namespace
