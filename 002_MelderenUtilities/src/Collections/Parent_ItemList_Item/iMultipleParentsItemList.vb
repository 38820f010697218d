' Adds to the single-parent list contract a Delete overload taking an item and returning Boolean.
Namespace Collections.Parent_ItemList_Item

    Public Interface iMultipleParentsItemList(Of t)
        Inherits iSingleParentItemList(Of t)

#Region " Delete"

        Overloads Function [Delete]( _
            ByVal item As t) As Boolean

#End Region


    End Interface

End Namespace
