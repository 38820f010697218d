Namespace Collections.Parent_ItemList_Item

    ''' <summary>
    ''' Joins a single-parent item list with list events whose arguments carry the index.
    ''' </summary>
    Public Interface iSingleParentEventedItemList(Of t, itemEventArgsType As iListItemEventArgs(Of t))
        Inherits iSingleParentItemList(Of t), iEventedList(Of t, itemEventArgsType)
    End Interface

End Namespace
