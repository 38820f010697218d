' Assembly-internal multiple-parents list contract adding ChangeCharacteristic, which names an
' item, the collection it leaves and the one it joins.
Namespace Collections.Parent_ItemList_Item

    Friend Interface iStorageLogic(Of t, collection As iMultipleParentsItemList(Of t))
        Inherits iMultipleParentsItemList(Of t)


        Sub ChangeCharacteristic( _
            ByVal item As t, _
            ByVal fromCollection As collection, _
            ByVal toCollection As collection)

    End Interface

End Namespace
