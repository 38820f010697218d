Namespace Collections

    ''' <summary>
    ''' A marker that declares no members beyond those of IList.
    ''' </summary>
    Public Interface iListWrapper(Of t)
        Inherits IList(Of t)
    End Interface

End Namespace
