Namespace Collections

    ''' <summary>
    ''' The events of iEventedCollection on a list, whose event arguments also carry the index.
    ''' </summary>
    Public Interface iEventedList(Of t, eventArguments As iListItemEventArgs(Of t))
        Inherits IList(Of t), iEventedCollection(Of t, eventArguments)
    End Interface

    Public Interface iEventedList(Of t)
        Inherits iEventedList(Of t, iListItemEventArgs(Of t))
    End Interface

End Namespace
