' Joins the single-parent evented, multiple-parents and evented list contracts and adds an
' ItemChanged event typed by the chosen changed-arguments class.
Namespace Collections.Parent_ItemList_Item
Public Interface iMultipleParentsEventedItemList(Of t, itemEventArgsType As iListItemEventArgs(Of t), itemChangedEventArgsType As iItemChangedEventArgs(Of t))
    Inherits iSingleParentEventedItemList(Of t, itemEventArgsType), iMultipleParentsItemList(Of t), iEventedList(Of t, itemEventArgsType)

    Event ItemChanged(ByVal sender As Object, ByVal e As itemChangedEventArgsType)

End Interface
End Namespace
