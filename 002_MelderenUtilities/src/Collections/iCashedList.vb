Namespace Collections

    ''' <summary>
    ''' A cashed collection that can also be read and edited by index.
    ''' </summary>
    Public Interface iCashedList(Of t)
        Inherits iCashedCollection(Of t), IList(Of t)
    End Interface

    Public Interface iCashedList(Of t, parentObject)
        Inherits iCashedCollection(Of t, parentObject), IList(Of t)
    End Interface

End Namespace
