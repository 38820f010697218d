' Declares an interface exposing one read-only EventedItemList of the generic type t.
Imports Melderen.Utilities.Collections.Parent_ItemList_Item
Imports Melderen.Utilities.Collections

Namespace Collections.Parent_ItemList_Item

    Public Interface iCharacteristic(Of t)
        ReadOnly Property EventedItemList() As t
    End Interface

End Namespace
