Namespace Collections.Parent_ItemList_Item

    ''' <summary>
    ''' Event arguments that carry only the changed item, without an index.
    ''' </summary>
    Public Interface iItemChangedEventArgs(Of t)
        ReadOnly Property Item() As t
    End Interface

End Namespace
