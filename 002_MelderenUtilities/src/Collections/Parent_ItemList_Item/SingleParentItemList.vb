Namespace Collections.Parent_ItemList_Item

    ''' <summary>
    ''' An item list that holds its own items; a derived class adds what happens to an item's other
    ''' lists.
    ''' </summary>
    Public MustInherit Class SingleParentItemList(Of t)
        Inherits ListWrapperBase(Of t)
        Implements iSingleParentItemList(Of t)

        Public Sub New()
            MyBase.New(New List(Of t))
        End Sub

    End Class

End Namespace
