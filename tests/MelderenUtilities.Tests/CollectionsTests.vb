''' <summary>
''' Exercises the collection wrappers and views of the Collections namespace by giving them a plain
''' source list and then checking both that source and the notifications they send. ReportLog and
''' the event lambdas turn each notification into a string, so a whole sequence of changes can be
''' compared at once. Upper is the filter for the cashed views and keeps only strings that are
''' already upper case. Items prints an ordered dictionary as each item followed by its grade, in
''' the dictionary's own order.
''' </summary>
Public Class CollectionsTests

    Public Class ReportLog
        Implements iReportingListReportReciever(Of String)

        ''' <summary>
        ''' One string per report, in the order the list sent them.
        ''' </summary>
        Public Entries As New List(Of String)

        Public Sub ItemAdded(ByVal report As iReportingListReport(Of String)) Implements iReportingListReportReciever(Of String).ItemAdded
            Entries.Add("added " & report.Index & " " & report.Item)
        End Sub

        Public Sub ItemRemoved(ByVal report As iReportingListReport(Of String)) Implements iReportingListReportReciever(Of String).ItemRemoved
            Entries.Add("removed " & report.Index & " " & report.Item)
        End Sub

        Public Sub Cleared() Implements iReportingListReportReciever(Of String).Cleared
            Entries.Add("cleared")
        End Sub

        Public Sub Replaced(ByVal report As iReportingListReport(Of String)) Implements iReportingListReportReciever(Of String).Replaced
            Entries.Add("replaced " & report.Index & " " & report.Item)
        End Sub
    End Class

    Public Class EventedBag
        Inherits EventedCollectionWrapper(Of String)

        Public Sub New(ByVal sourceCollection As ICollection(Of String))
            MyBase.New(sourceCollection)
        End Sub
    End Class

    Private Shared Function Upper(ByVal item As String) As Boolean
        ' True when upper-casing changes nothing, so B and C pass and a does not.
        Return item = item.ToUpper()
    End Function

    Private Shared Function Items(ByVal dictionary As OrderedDictionary(Of String)) As String
        ' Writes each entry as its item then its grade, so y with grade 1 gives y1.
        Return String.Join(" ", dictionary.Select(Function(entry) entry.Item & entry.Grade))
    End Function

    <Fact>
    Public Sub ReportingListWrapperReportsEachChangeWithItsIndexAndItem()
        Dim log As New ReportLog
        Dim list As New ReportingListWrapper(Of String)(New List(Of String), log)
        list.Add("a")
        list.Add("b")
        ' The inserted item is reported at its own index, 1, between a and b.
        list.Insert(1, "c")
        Assert.True(list.Remove("a"))
        ' After a is removed the list is c, b, so index 1 removes b.
        list.RemoveAt(1)
        ' Setting an index is reported as replaced, with the new item.
        list(0) = "d"
        list.Clear()
        list.Add("e")
        ' A duplicate is accepted and gets its own added report at the next index.
        list.Add("e")
        ' Removing an absent item returns False and sends no report.
        Assert.False(list.Remove("x"))
        Assert.Equal({"added 0 a", "added 1 b", "added 1 c", "removed 0 a", "removed 1 b", "replaced 0 d", "cleared", "added 0 e", "added 1 e"}, log.Entries)
    End Sub

    <Fact>
    Public Sub EventedCollectionWrapperRaisesItemAddedItemRemovedAndCleared()
        Dim log As New List(Of String)
        Dim bag As New EventedBag(New List(Of String))
        AddHandler bag.ItemAdded, Sub(sender, e) log.Add("added " & e.Item)
        AddHandler bag.ItemRemoved, Sub(sender, e) log.Add("removed " & e.Item)
        AddHandler bag.Cleared, Sub(sender, e) log.Add("cleared")
        bag.Add("a")
        bag.Add("b")
        bag.Remove("a")
        ' A failed Remove raises no ItemRemoved.
        Assert.False(bag.Remove("x"))
        bag.Clear()
        Assert.Equal({"added a", "added b", "removed a", "cleared"}, log)
    End Sub

    <Fact>
    Public Sub EventedListWrapperAndPlasticEventesListRaiseTheItemWithItsIndex()
        Dim log As New List(Of String)
        Dim source As New List(Of String)
        Dim wrapper As New EventedListWrapper(Of String)(source)
        AddHandler wrapper.ItemAdded, Sub(sender, e) log.Add("added " & e.Item & e.Index)
        AddHandler wrapper.ItemRemoved, Sub(sender, e) log.Add("removed " & e.Item & e.Index)
        AddHandler wrapper.Cleared, Sub(sender, e) log.Add("cleared")
        Dim plastic As New PlasticEventesList(Of String)
        ' PlasticEventesList's arguments are cast to read Index, while the wrapper's expose it
        ' directly.
        AddHandler plastic.ItemAdded, Sub(sender, e) log.Add("added " & e.Item & CType(e, iListItemEventArgs(Of String)).Index)
        AddHandler plastic.ItemRemoved, Sub(sender, e) log.Add("removed " & e.Item & CType(e, iListItemEventArgs(Of String)).Index)

        ' Runs the same edits on both lists; only the wrapper has a Cleared handler, so cleared
        ' appears once, between the two runs.
        For Each list As IList(Of String) In New IList(Of String)() {wrapper, plastic}
            list.Add("a")
            list.Add("b")
            list.Insert(1, "c")
            ' The list is now a, c, b, so b is reported as removed at index 2; removing the absent
            ' x adds nothing to the log.
            list.Remove("b")
            list.Remove("x")
            list.RemoveAt(0)
            list.Clear()
        Next
        Dim once() As String = {"added a0", "added b1", "added c1", "removed b2", "removed a0"}
        Assert.Equal(once.Concat({"cleared"}).Concat(once), log)
        ' The wrapper edits the source in place, so its final Clear empties it.
        Assert.Empty(source)

        Dim untyped As New ArrayList
        ' The form without a type argument wraps the untyped ArrayList and passes its changes
        ' through to it.
        Dim objects As New EventedListWrapper(untyped)
        objects.Add("e")
        objects.Insert(0, "d")
        Assert.True(objects.Remove("e"))
        Assert.Equal(New Object() {"d"}, untyped.ToArray())
    End Sub

    <Fact>
    Public Sub SortedListWrapperKeepsAscendingOrderAndRejectsDuplicates()
        Dim source As New List(Of Integer)
        Dim sorted As New SortedListWrapper(Of Integer)(source, Comparer(Of Integer).Default)
        ' TryAdd returns False when it adds the item and True when the item is already there, as
        ' the second 20 shows.
        Assert.False(sorted.TryAdd(20))
        Assert.False(sorted.TryAdd(10))
        Assert.False(sorted.TryAdd(30))
        Assert.True(sorted.TryAdd(20))
        ' Add throws on a duplicate instead of returning.
        Assert.Throws(Of Exception)(Sub() sorted.Add(10))
        ' Items land in ascending order whatever order they were added in.
        Assert.Equal({10, 20, 30}, source)
        Assert.True(sorted.Remove(20))
        Assert.False(sorted.Remove(20))
        Assert.Equal({10, 30}, source)
    End Sub

    <Fact>
    Public Sub SortedListWrapperInsertFallsBackToTheSortedPlace()
        Dim source As New List(Of Integer)({10, 20, 30})
        Dim sorted As New SortedListWrapper(Of Integer)(source, Comparer(Of Integer).Default)
        ' Index 1 is already the sorted place for 15, so it goes there.
        sorted.Insert(1, 15)
        ' Indexes that would break the order are ignored: 40 goes after 30, 5 goes first and 50
        ' goes last.
        sorted.Insert(0, 40)
        sorted.Insert(sorted.Count, 5)
        sorted.Insert(2, 50)
        Assert.Equal({5, 10, 15, 20, 30, 40, 50}, source)
    End Sub

    <Fact>
    Public Sub VirtualCollectionIsALiveFilteredView()
        Dim source As New List(Of Integer)({1, 2, 3, 4})
        Dim evens As New VirtualCollection(Of Integer, Integer)(source, 2, Function(item, divisor) item Mod divisor = 0)
        ' Only source items whose remainder by the parameter 2 is zero are seen.
        Assert.Equal({2, 4}, evens)
        Assert.False(evens.Contains(1))
        source.Add(6)
        ' No refresh is needed: the 6 added to the source shows at once.
        Assert.Equal(3, evens.Count)
        ' Clear removes the matching items from the source itself.
        evens.Clear()
        Assert.Equal({1, 3}, source)
    End Sub

    <Fact>
    Public Sub CashedCollectionsAndUniqueListsAreFilteredSnapshotsUntilRefresh()
        Dim source As New List(Of String)({"a", "B"})
        ' Each list holds a collection and a unique list over the same source and filter.
        Dim views As New List(Of iCashedCollection(Of String)) From {
            New CashedCollection(Of String)(source, AddressOf Upper),
            New CashedUniqueList(Of String)(source, AddressOf Upper)}
        Dim parentViews As New List(Of iCashedCollection(Of String, String)) From {
            New CashedCollection(Of String, String)(source, "B", Function(item, parent) item <= parent),
            New CashedUniqueList(Of String, String)(source, "B", Function(item, parent) item <= parent)}
        source.Add("C")
        source.Add("A")
        ' Items added to the source after construction stay hidden until Refresh.
        Assert.All(views, Sub(view) Assert.Equal({"B"}, view))
        Assert.All(parentViews, Sub(view) Assert.Equal({"B"}, view))
        views.ForEach(Sub(view) view.Refresh())
        parentViews.ForEach(Sub(view) view.Refresh())
        ' Refresh keeps source order, so the view reads B, C, A.
        Assert.All(views, Sub(view) Assert.Equal({"B", "C", "A"}, view))
        Assert.All(parentViews, Sub(view) Assert.Equal({"B", "A"}, view))
        Assert.True(parentViews(1).Remove("A"))
        ' A second Remove of the same item finds nothing and returns False.
        Assert.False(parentViews(1).Remove("A"))
        ' Clear takes only the snapshot's items out of the source.
        parentViews(0).Clear()
        ' Clearing the B, A snapshot leaves a and C.
        Assert.Equal({"a", "C"}, source)
        views(0).Clear()
        ' Of this view's snapshot B, C, A only C was still in the source, so just a is left.
        Assert.Equal({"a"}, source)
    End Sub

    <Fact>
    Public Sub CashedCollectionKeepsRemovedItemsUntilRefreshWhileCashedUniqueListDropsThem()
        Dim source As New List(Of String)({"A", "B"})
        Dim collection As New CashedCollection(Of String)(source, AddressOf Upper)
        Dim unique As New CashedUniqueList(Of String)(source, AddressOf Upper)
        collection.Remove("A")
        ' Remove took A out of the source, but the snapshot still lists it.
        Assert.Equal({"A", "B"}, collection)
        Assert.True(unique.Remove("B"))
        Assert.False(unique.Remove("B"))
        ' CashedUniqueList drops the item from its own view at once.
        Assert.Equal({"A"}, unique)
        Assert.Empty(source)
        collection.Refresh()
        ' Refresh brings the collection up to date with the now empty source.
        Assert.Empty(collection)
    End Sub

    <Fact>
    Public Sub CashedListMapsViewIndexesToSourceIndexes()
        Dim source As New List(Of String)({"a", "B", "c", "D"})
        Dim view As New CashedList(Of String)(source, AddressOf Upper)
        ' The view reads B, D; view index 1 is D, at source index 3, so E is inserted there.
        view.Insert(1, "E")
        Assert.Equal({"a", "B", "c", "E", "D"}, source)
        ' The view is now B, E, D, so index 2 replaces D in the source with F.
        view.Item(2) = "F"
        view.RemoveAt(0)
        view.Insert(0, "G")
        Assert.True(view.Remove("E"))
        Assert.False(view.Remove("E"))
        view.Insert(view.Count, "H")
        ' Remove took E out of the source, and inserting at view.Count appended H at the end.
        Assert.Equal({"G", "a", "c", "F", "H"}, source)
        Assert.Equal({"G", "F", "H"}, view)
    End Sub

    <Fact>
    Public Sub OrderedDictionaryOrdersByGradeNewerFirstWithinAGrade()
        Dim dictionary As New OrderedDictionary(Of String)
        dictionary.Add("x", 2)
        dictionary.Add("y", 1)
        dictionary.Add("z", 2)
        dictionary.Add("w", 3)
        ' Lower grades come first, and within grade 2 the later z precedes x.
        Assert.Equal("y1 z2 x2 w3", Items(dictionary))
        Assert.True(dictionary.Remove("z"))
        Assert.False(dictionary.Remove("z"))
        ' Removing by an item and grade pair also fails for z, which is already gone.
        Assert.False(CType(dictionary, ICollection(Of ItemGrade(Of String))).Remove(New ItemGrade(Of String)("z", 2)))
        ' Index 0 is y, the lowest grade.
        dictionary.RemoveAt(0)
        dictionary.Add("v", 2)
        dictionary.Add("u", 1)
        dictionary.Add("t", 3)
        Assert.Equal("u1 v2 x2 t3 w3", Items(dictionary))
        ' dictionary(1) is the pair v with grade 2, so removing it leaves u1 x2 t3 w3.
        Assert.True(CType(dictionary, ICollection(Of ItemGrade(Of String))).Remove(dictionary(1)))
        Assert.Equal("u1 x2 t3 w3", Items(dictionary))
    End Sub

    <Fact>
    Public Sub FlexibleBestOfDictionaryKeepsTheBestOfCountHighestGrades()
        Dim best As New FlexibleBestOfDictionary(Of String)(2)
        best.Add("a", 5)
        best.Add("b", 5)
        best.Add("c", 7)
        ' Only two entries are kept: of the two grade-5 entries only a, the older one, stays
        ' beside c7.
        Assert.Equal("a5 c7", Items(best))
        best.Add("d", 1)
        best.Add("e", 9)
        ' d1 is below both kept grades, and e9 pushes out a5.
        Assert.Equal("c7 e9", Items(best))
        best.BestOfCount = 1
        best.Add("f", 8)
        best.Add("g", 9)
        ' With room for one, f8 ranks below e9 and g9 only ties it, so the older e9 stays.
        Assert.Equal("e9", Items(best))
    End Sub

End Class
