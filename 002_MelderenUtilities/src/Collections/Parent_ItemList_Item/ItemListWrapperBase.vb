Imports Melderen.Utilities.Collections

Namespace Collections.Parent_ItemList_Item

    ''' <summary>
    ''' Represents a list wrapper for a list of items that belong to different parents
    ''' </summary>
    ''' <remarks>
    ''' This class implements std list methods to handle the parent-item-list-item releationship 
    '''   in a consistent way. In all the methods we check if f the item is already hanling the
    '''   the parent that is representd by this class (the instance)
    ''' All non-consistent methods are overriden to perform in a clean way.
    ''' </remarks>
    <Serializable()> Public MustInherit Class ItemListWrapperBase(Of t, itemEventArgsType As iListItemEventArgs(Of t), itemChangedEventArgsType As iItemChangedEventArgs(Of t))
        Inherits EventedListWrapper(Of t, itemEventArgsType)
        Implements iMultipleParentsEventedItemList(Of t, itemEventArgsType, itemChangedEventArgsType)


        Public Event ItemChanged(ByVal sender As Object, ByVal e As itemChangedEventArgsType) Implements iMultipleParentsEventedItemList(Of t, itemEventArgsType, itemChangedEventArgsType).ItemChanged

        ''' <summary>
        ''' Kept typed as iMultipleParentsItemList so that Delete can be forwarded to it.
        ''' </summary>
        Private m_ItemList As iMultipleParentsItemList(Of t)
        Sub New(ByVal list As iMultipleParentsItemList(Of t))
            MyBase.New(list)
            m_ItemList = list
        End Sub
        Protected MustOverride Function NewItemChangedEventArgs(ByVal item As t) As itemChangedEventArgsType
        Protected MustOverride Sub AfterAddition(ByVal item As t)
        Protected MustOverride Sub BeforeClearing()
        Protected MustOverride Sub AfterRemoving(ByVal Item As t)
        Protected MustOverride Sub BeforeRemoving(ByVal item As t)
        Protected MustOverride Sub AfterDeleting(ByVal item As t)
        Protected MustOverride Sub BeforeDeleting(ByVal item As t)
        Protected MustOverride Sub AfterClearing()

        ''' <summary>
        ''' Friend raisers let other types in this assembly fire this list's events.
        ''' </summary>
        Friend Sub RaiseItemChanged(ByVal item As t)
            RaiseEvent ItemChanged(Me, NewItemChangedEventArgs(item))
        End Sub
        Friend Sub RaiseItemAdded(ByVal item As t, ByVal index As Integer)
            RaiseItemAddedEvent(item, index)
        End Sub
        Friend Sub RaiseItemRemoved(ByVal item As t, ByVal index As Integer)
            RaiseItemRemovedEvent(item, index)
        End Sub
        Friend Sub RaiseCleared()
            RaiseClearedEvent()
        End Sub

        ''' <summary>
        ''' AfterAddition runs only after the base Add returns, so it never sees an item whose
        ''' addition threw.
        ''' </summary>
        Public Overrides Sub Add(ByVal item As t)
            MyBase.Add(item)
            AfterAddition(item)
        End Sub
        ''' <summary>
        ''' BeforeClearing runs while the items are still present, and AfterClearing runs once they
        ''' are gone.
        ''' </summary>
        Public Overrides Sub Clear()
            BeforeClearing()
            MyBase.Clear()
            AfterClearing()
        End Sub
        ''' <summary>
        ''' AfterRemoving runs even when the base Remove returns False, so the hook must cope with
        ''' an item that was never in the list.
        ''' </summary>
        Public Overrides Function Remove(ByVal item As t) As Boolean
            BeforeRemoving(item)
            Dim removed As Boolean = MyBase.Remove(item)
            AfterRemoving(item)
            Return removed
        End Function
        Public Overrides Sub Insert(ByVal index As Integer, ByVal item As t)
            MyBase.Insert(index, item)
            AfterAddition(item)
        End Sub
        ''' <summary>
        ''' The item is read before RemoveAt because afterwards the index refers to the next item or
        ''' is out of range.
        ''' </summary>
        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Dim item As t = MyBase.Item(index)
            BeforeRemoving(item)
            MyBase.RemoveAt(index)
            AfterRemoving(item)
        End Sub
        Public Function Delete(ByVal item As t) As Boolean Implements iMultipleParentsItemList(Of t).Delete
            BeforeDeleting(item)

            ' The index is taken before the delete call so the removed event reports the position
            ' the item had at that moment.
            Dim itemIndex As Integer = MyBase.IndexOf(item)
            Dim deleted As Boolean = m_ItemList.Delete(item)

            ' This event is raised only when Delete removed the item.
            If deleted Then RaiseItemRemovedEvent(item, itemIndex)
            AfterDeleting(item)
            Return deleted
        End Function
    End Class
End Namespace
