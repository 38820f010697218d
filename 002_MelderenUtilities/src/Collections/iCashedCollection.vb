Namespace Collections

    Public Interface iCashedCollection(Of T)
        Inherits ICollection(Of T)

        ''' <summary>
        ''' Refresh rebuilds the cached contents from the underlying source collection.
        ''' </summary>
        Sub Refresh()
    End Interface

    Public Interface iCashedCollection(Of T, parentObject)
        Inherits ICollection(Of T)
        Sub Refresh()
    End Interface

End Namespace
