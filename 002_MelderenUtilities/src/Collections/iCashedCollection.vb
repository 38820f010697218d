Namespace Collections

    ''' <summary>
    ''' Exposes cached items through ICollection(Of T) itself, while SourceCollection exposes the
    ''' collection those items are rebuilt from when Refresh runs.
    ''' </summary>
    Public Interface iCashedCollection(Of T)
        Inherits ICollection(Of T)

        ReadOnly Property Comparer() As Compare(Of T)
        ReadOnly Property SourceCollection() As ICollection(Of T)

        ''' <summary>
        ''' Refresh rebuilds the cached contents from the underlying source collection.
        ''' </summary>
        Sub Refresh()
    End Interface

    ''' <summary>
    ''' Variant whose Comparer type also takes the parentObject type, and whose Parent property
    ''' exposes that object alongside the source collection.
    ''' </summary>
    Public Interface iCashedCollection(Of T, parentObject)
        Inherits ICollection(Of T)

        ReadOnly Property Comparer() As Compare(Of T, parentObject)
        ReadOnly Property SourceCollection() As ICollection(Of T)
        ReadOnly Property Parent() As parentObject
        Sub Refresh()
    End Interface

End Namespace
