' Extends IList(Of t) with a TryAdd method returning a Boolean.
Namespace Collections

    Public Interface iSortedList(Of t)
        Inherits IList(Of t)
        Overloads Function TryAdd(ByVal item As t) As Boolean
    End Interface

End Namespace
