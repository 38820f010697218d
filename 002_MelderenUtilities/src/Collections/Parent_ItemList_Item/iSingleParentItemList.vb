Namespace Collections.Parent_ItemList_Item

    ''' <summary>
    ''' Adds no members to IList; it only marks single-parent item lists.
    ''' </summary>
    Public Interface iSingleParentItemList(Of t)
        Inherits IList(Of t)
    End Interface

End Namespace
