''' <summary>
''' Checks the Parent_ItemList_Item classes through small subclasses whose hooks toward other item
''' lists only log. LoggingView and CashedView are cashed views over a plain source that accept
''' every item; ItemList and CashedView record each item they are asked to detach; Wrapper logs
''' every hook that ItemListWrapperBase runs around a change. Each test makes a series of changes,
''' then compares these logs and the source with the expected sequence.
''' </summary>
Public Class ParentItemListItemTests

    Public Class LoggingView
        Inherits ItemCashedList(Of String)

        Public Log As New List(Of String)

        Public Sub New(ByVal source As ICollection(Of String))
            ' The filter accepts every item, so the view shows the whole source.
            MyBase.New(source, Function(item) True)
        End Sub

        ''' <summary>
        ''' Logs instead of refreshing, so the test sees which item each change touched.
        ''' </summary>
        Protected Overrides Sub RefreshOtherItemLists(ByVal item As String)
            Log.Add("refresh " & item)
        End Sub
    End Class

    ''' <summary>
    ''' Records the items it is asked to detach from the other lists.
    ''' </summary>
    Public Class ItemList
        Inherits MultipleParentsItemList(Of String)

        Public Detached As New List(Of String)

        ''' <summary>
        ''' Only records the item, so the test can check which items reach this hook.
        ''' </summary>
        Protected Overrides Sub RemoveItemFromOtherItemLists(ByVal item As String)
            Detached.Add(item)
        End Sub
    End Class

    Public Class CashedView
        Inherits MultipleParentsCashedView(Of String)

        Public Detached As New List(Of String)

        Public Sub New(ByVal source As ICollection(Of String))
            MyBase.New(source, Function(item) True)
        End Sub

        Protected Overrides Sub RemoveItemFromOtherItemLists(ByVal item As String)
            Detached.Add(item)
        End Sub

        ''' <summary>
        ''' Left empty, because these tests check only the detaching.
        ''' </summary>
        Protected Overrides Sub RefreshOtherItemLists(ByVal item As String)
        End Sub
    End Class

    Public Class Wrapper
        Inherits ItemListWrapperBase(Of String, iListItemEventArgs(Of String), iItemChangedEventArgs(Of String))

        Public Log As New List(Of String)

        Public Sub New(ByVal list As iMultipleParentsItemList(Of String))
            MyBase.New(list)
        End Sub

        ''' <summary>
        ''' Builds the index-carrying arguments raised by ItemAdded and ItemRemoved.
        ''' </summary>
        Protected Overrides Function NewEventArgs(ByVal item As String, ByVal index As Integer) As iListItemEventArgs(Of String)
            Return New ListItemEventArgs(Of String)(item, index)
        End Function

        Protected Overrides Function NewItemChangedEventArgs(ByVal item As String) As iItemChangedEventArgs(Of String)
            Return New ItemChangedEventArgs(Of String)(item)
        End Function

        Protected Overrides Sub AfterAddition(ByVal item As String)
            Log.Add("after addition " & item)
        End Sub

        Protected Overrides Sub BeforeClearing()
            Log.Add("before clearing")
        End Sub

        Protected Overrides Sub AfterClearing()
            Log.Add("after clearing")
        End Sub

        Protected Overrides Sub BeforeRemoving(ByVal item As String)
            Log.Add("before removing " & item)
        End Sub

        Protected Overrides Sub AfterRemoving(ByVal item As String)
            Log.Add("after removing " & item)
        End Sub

        Protected Overrides Sub BeforeDeleting(ByVal item As String)
            Log.Add("before deleting " & item)
        End Sub

        Protected Overrides Sub AfterDeleting(ByVal item As String)
            Log.Add("after deleting " & item)
        End Sub
    End Class

    <Fact>
    Public Sub ItemCashedListRefreshesTheOtherViewsOnEachChange()
        Dim source As New List(Of String)
        Dim view As New LoggingView(source)
        view.Add("a")
        view.Insert(0, "b")
        view.RemoveAt(0)
        view.Delete("a")
        ' Insert puts b at index 0, so RemoveAt(0) refreshes b, and Delete refreshes a.
        Assert.Equal({"refresh a", "refresh b", "refresh b", "refresh a"}, view.Log)
        Assert.Empty(source)
    End Sub

    <Fact>
    Public Sub ItemListWrapperBaseRunsItsHooksAroundEachChange()
        Dim items As New ItemList
        Dim wrapper As New Wrapper(items)
        wrapper.Add("a")
        wrapper.Insert(0, "b")
        wrapper.Remove("a")
        wrapper.RemoveAt(0)
        wrapper.Add("c")
        wrapper.Clear()
        ' Additions run only an after hook, while removal by item or by index runs both a before
        ' and an after hook.
        Assert.Equal({"after addition a", "after addition b", "before removing a", "after removing a", "before removing b", "after removing b", "after addition c", "before clearing", "after clearing"}, wrapper.Log)
        Assert.Empty(items)
    End Sub

    <Fact>
    Public Sub ItemListWrapperBaseDeleteForwardsToTheItemListWhichDetachesTheItem()
        Dim items As New ItemList
        Dim wrapper As New Wrapper(items)
        wrapper.Add("a")
        wrapper.Add("b")
        Dim removed As iListItemEventArgs(Of String) = Nothing
        AddHandler wrapper.ItemRemoved, Sub(sender, e) removed = e
        ' b, at index 1, is removed from the wrapped list and reported with that index.
        Assert.True(wrapper.Delete("b"))
        Assert.Equal({"a"}, items)
        Assert.Equal("b", removed.Item)
        Assert.Equal(1, removed.Index)
        ' Delete runs its own before and after hooks, not the removing ones; the first two entries
        ' are the additions.
        Assert.Equal({"before deleting b", "after deleting b"}, wrapper.Log.Skip(2))
        ' An item that is not in this list is still detached from the others.
        Assert.False(items.Delete("x"))
        Assert.Equal({"b", "x"}, items.Detached)
    End Sub

    <Fact>
    Public Sub MultipleParentsCashedViewDeleteDetachesTheItemEverywhere()
        Dim source As New List(Of String)({"a", "b"})
        Dim view As New CashedView(source)
        ' Delete takes a out of both the view and the source and passes it to the detaching hook.
        Assert.True(view.Delete("a"))
        Assert.Equal({"b"}, view)
        Assert.Equal({"b"}, source)
        Assert.Equal({"a"}, view.Detached)
    End Sub

End Class
