Namespace Collections.Parent_ItemList_Item

    ''' <summary>
    ''' Items here can belong to several lists, so deleting one must also detach it from the other
    ''' lists, not only from this one.
    ''' </summary>
    <Serializable()> Public MustInherit Class MultipleParentsItemList(Of t)
        Inherits SingleParentItemList(Of t)
        Implements iStorageLogic(Of t, MultipleParentsItemList(Of t))

        Protected MustOverride Sub RemoveItemFromOtherItemLists(ByVal item As t)

        Public Function Delete(ByVal item As t) As Boolean Implements iMultipleParentsItemList(Of t).Delete
            ' Success reflects only removal from this list; the cleanup below runs even when the
            ' item was not here.
            Dim Success As Boolean = Me.Remove(item)
            RemoveItemFromOtherItemLists(item)
            Return Success
        End Function
        'This method should never be raised, because it is only used when changing the status of collection in a parent-Item-List-Item structure with only two objects (including the parent), which is not the case here at all.
        Public Sub ChangeCharacteristic(ByVal item As t, ByVal fromCollection As MultipleParentsItemList(Of t), ByVal toCollection As MultipleParentsItemList(Of t)) Implements iStorageLogic(Of t, MultipleParentsItemList(Of t)).ChangeCharacteristic
        End Sub

    End Class
    <Serializable()> Public MustInherit Class MultipleParentsCashedView(Of t)
        Inherits ItemCashedList(Of t)
        Implements iStorageLogic(Of t, MultipleParentsItemList(Of t))

        Protected MustOverride Sub RemoveItemFromOtherItemLists(ByVal item As t)

        Public Sub New(ByVal sourceCollection As ICollection(Of t), ByVal comparer As Compare(Of t))
            MyBase.New(sourceCollection, comparer)
        End Sub
        ''' <summary>
        ''' Unlike plain Remove, Delete also takes the item out of the source collection, and that
        ''' call's result is ignored.
        ''' </summary>
        Public Function Delete(ByVal item As t) As Boolean Implements iMultipleParentsItemList(Of t).Delete
            Dim Success As Boolean = Me.Remove(item)
            RemoveItemFromOtherItemLists(item)
            SourceCollection.Remove(item)
            Return Success
        End Function

        'This method should never be raised, because it is only used when changing the status of collection in a parent-Item-List-Item structure with only two objects (including the parent), which is not the case here at all.
        Public Sub ChangeCharacteristic(ByVal item As t, ByVal fromCollection As MultipleParentsItemList(Of t), ByVal toCollection As MultipleParentsItemList(Of t)) Implements iStorageLogic(Of t, MultipleParentsItemList(Of t)).ChangeCharacteristic
        End Sub

    End Class
    <Serializable()> Public Class ItemChangedEventArgs(Of t)
        Inherits EventArgs
        Implements iItemChangedEventArgs(Of t)


        Private m_Item As t
        ''' <summary>
        ''' The item is fixed at construction, since Item has no setter.
        ''' </summary>
        Public Sub New(ByVal item As t)
            m_Item = item
        End Sub
        Public Overridable ReadOnly Property Item() As t Implements iItemChangedEventArgs(Of t).Item
            Get
                Return m_Item
            End Get
        End Property
    End Class

End Namespace
