' Provides filtered views over a source collection: each class keeps a local List holding, in
' source enumeration order, the items for which its comparer delegate returns True, and rebuilds
' it in Refresh, which the constructor calls. Count, Contains, IndexOf, CopyTo, the indexer getter
' and enumeration are answered from that cache, so the view is stale once the source is changed
' elsewhere, until Refresh is called again. Writes go to the source and usually also to the cache.
' The two CashedUniqueList classes accept any ICollection, which has no positions, so their
' positional writes can only add to or remove from the source. CashedList takes an IList and maps
' a view index to a source index by counting matching items, so its Insert, indexer setter and
' RemoveAt act at the matching source position.
Imports System.Collections.Generic
Namespace Collections
    <Serializable()> _
    Public Class CashedUniqueList(Of t, parentObject)
        Implements iCashedList(Of t, parentObject)

        ''' <summary>
        ''' Matching items only; every read member uses this list rather than the source.
        ''' </summary>
        Private m_Cash As New List(Of t)
        ''' <summary>
        ''' Holds the caller's collection itself, so writes through this view change that collection
        ''' too.
        ''' </summary>
        Private m_SourceCollection As ICollection(Of t)

        Private m_Parent As parentObject
        ''' <summary>
        ''' Called with (item, parent); True keeps the item in the view.
        ''' </summary>
        Private m_Comparer As Compare(Of t, parentObject)
        ''' <summary>
        ''' Refresh runs at the end so the view is filled at once; a null source or delegate fails
        ''' here, not later.
        ''' </summary>
        Public Sub New(ByVal sourceCollection As System.Collections.Generic.ICollection(Of t), ByVal parent As parentObject, ByVal comparer As Compare(Of t, parentObject))
            m_SourceCollection = sourceCollection
            m_Parent = parent
            m_Comparer = comparer
            Me.Refresh()
        End Sub

        Public ReadOnly Property Comparer() As Compare(Of t, parentObject) Implements iCashedList(Of t, parentObject).Comparer
            Get
                Return m_Comparer
            End Get
        End Property

        Public ReadOnly Property Parent() As parentObject Implements iCashedList(Of t, parentObject).Parent
            Get
                Return m_Parent
            End Get
        End Property

        ''' <summary>
        ''' Full rebuild with one delegate call per source item. Example: source {1, 2, 3, 4} with a
        ''' delegate that accepts even numbers gives a cache of {2, 4}.
        ''' </summary>
        Public Sub Refresh() Implements iCashedList(Of t, parentObject).Refresh
            m_Cash.Clear()
            For Each item As t In m_SourceCollection
                If m_Comparer(item, m_Parent) Then m_Cash.Add(item)
            Next
        End Sub

        Public ReadOnly Property SourceCollection() As System.Collections.Generic.ICollection(Of t) Implements iCashedList(Of t, parentObject).SourceCollection
            Get
                Return m_SourceCollection
            End Get
        End Property


        ''' <summary>
        ''' The item goes into the source only, so Count and Contains do not see it until the next
        ''' Refresh, and then only if the delegate accepts it.
        ''' </summary>
        Public Sub Add(ByVal item As t) Implements ICollection(Of t).Add
            m_SourceCollection.Add(item)
        End Sub

        ''' <summary>
        ''' Only items in the view are removed from the source; items the delegate rejected stay
        ''' there.
        ''' </summary>
        Public Sub Clear() Implements System.Collections.Generic.ICollection(Of t).Clear
            For Each item As t In m_Cash
                m_SourceCollection.Remove(item)
            Next
            m_Cash.Clear()
        End Sub

        Public Function Contains(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Contains
            Return m_Cash.Contains(item)
        End Function

        Public Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements System.Collections.Generic.ICollection(Of t).CopyTo
            m_Cash.CopyTo(array, arrayIndex)
        End Sub

        Public ReadOnly Property Count() As Integer Implements System.Collections.Generic.ICollection(Of t).Count
            Get
                Return m_Cash.Count
            End Get
        End Property

        Public ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.Generic.ICollection(Of t).IsReadOnly
            Get
                Return m_SourceCollection.IsReadOnly
            End Get
        End Property

        ''' <summary>
        ''' The source removal happens whatever the cache holds; the result reports only the cache,
        ''' so an item in the source but not in the view is removed and False is returned.
        ''' </summary>
        Public Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            m_SourceCollection.Remove(item)
            Return m_Cash.Remove(item)
        End Function

        Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return m_Cash.GetEnumerator
        End Function

        Public Function IndexOf(ByVal item As t) As Integer Implements System.Collections.Generic.IList(Of t).IndexOf
            Return m_Cash.IndexOf(item)
        End Function

        ''' <summary>
        ''' The source only gets an Add, so the item's place there is up to the source, while the
        ''' cache puts it at index; after Refresh the order follows the source. Unlike Add, the item
        ''' shows in the view at once, even if the delegate would reject it.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal item As t) Implements System.Collections.Generic.IList(Of t).Insert
            Me.m_SourceCollection.Add(item)
            m_Cash.Insert(index, item)
        End Sub

        Public Property Item(ByVal index As Integer) As t Implements System.Collections.Generic.IList(Of t).Item
            Get
                Return m_Cash.Item(index)
            End Get
            Set(ByVal value As t)
                ' Old value out, new value in, so the source's order is not kept; the cache keeps
                ' the new value at index. An out-of-range index throws here, before the source
                ' changes.
                Me.m_SourceCollection.Remove(m_Cash.Item(index))
                Me.m_SourceCollection.Add(value)
                m_Cash.Item(index) = value
            End Set
        End Property

        Public Sub RemoveAt(ByVal index As Integer) Implements System.Collections.Generic.IList(Of t).RemoveAt
            ' The cached item is read first so its source copy can be found; a bad index throws
            ' before anything is removed.
            Me.m_SourceCollection.Remove(m_Cash.Item(index))
            m_Cash.RemoveAt(index)
        End Sub

        Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return m_Cash.GetEnumerator
        End Function
    End Class


    ''' <summary>
    ''' Same view as the class above, but the delegate gets only the item; the members are
    ''' Overridable so a subclass can change single operations.
    ''' </summary>
    <Serializable()> _
    Public Class CashedUniqueList(Of t)
        Implements iCashedList(Of t)

        ''' <summary>
        ''' Protected so subclasses can read or refill the cache; it must stay in the order Refresh
        ''' gives.
        ''' </summary>
        Protected LocalCash As New List(Of t)
        Private m_SourceCollection As ICollection(Of t)

        Private m_Comparer As Compare(Of t)
        Public Sub New(ByVal sourceCollection As System.Collections.Generic.ICollection(Of t), ByVal comparer As Compare(Of t))
            m_SourceCollection = sourceCollection
            m_Comparer = comparer
            Me.Refresh()
        End Sub

        Public Overridable ReadOnly Property Comparer() As Compare(Of t) Implements iCashedList(Of t).Comparer
            Get
                Return m_Comparer
            End Get
        End Property

        ''' <summary>
        ''' Example: source {"a", "bb", "ccc"} with a delegate that accepts strings longer than 1
        ''' gives {"bb", "ccc"}.
        ''' </summary>
        Public Overridable Sub Refresh() Implements iCashedList(Of t).Refresh
            LocalCash.Clear()
            For Each item As t In m_SourceCollection
                If m_Comparer(item) Then LocalCash.Add(item)
            Next
        End Sub

        Public Overridable ReadOnly Property SourceCollection() As System.Collections.Generic.ICollection(Of t) Implements iCashedList(Of t).SourceCollection
            Get
                Return m_SourceCollection
            End Get
        End Property


        ''' <summary>
        ''' Source only, as in the class above: the item appears in the view after the next Refresh.
        ''' </summary>
        Public Overridable Sub Add(ByVal item As t) Implements ICollection(Of t).Add
            m_SourceCollection.Add(item)
        End Sub

        Public Overridable Sub Clear() Implements System.Collections.Generic.ICollection(Of t).Clear
            For Each item As t In LocalCash
                m_SourceCollection.Remove(item)
            Next
            LocalCash.Clear()
        End Sub

        Public Overridable Function Contains(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Contains
            Return LocalCash.Contains(item)
        End Function

        Public Overridable Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements System.Collections.Generic.ICollection(Of t).CopyTo
            LocalCash.CopyTo(array, arrayIndex)
        End Sub

        Public Overridable ReadOnly Property Count() As Integer Implements System.Collections.Generic.ICollection(Of t).Count
            Get
                Return LocalCash.Count
            End Get
        End Property

        Public Overridable ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.Generic.ICollection(Of t).IsReadOnly
            Get
                Return m_SourceCollection.IsReadOnly
            End Get
        End Property

        ''' <summary>
        ''' Returns False when the view lacked the item, even if the source still removed it.
        ''' </summary>
        Public Overridable Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            m_SourceCollection.Remove(item)
            Return LocalCash.Remove(item)
        End Function

        Public Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return LocalCash.GetEnumerator
        End Function

        Public Overridable Function IndexOf(ByVal item As t) As Integer Implements System.Collections.Generic.IList(Of t).IndexOf
            Return LocalCash.IndexOf(item)
        End Function

        ''' <summary>
        ''' The source Add places the item wherever the source puts new items; only the cache
        ''' honours index.
        ''' </summary>
        Public Overridable Sub Insert(ByVal index As Integer, ByVal item As t) Implements System.Collections.Generic.IList(Of t).Insert
            Me.m_SourceCollection.Add(item)
            LocalCash.Insert(index, item)
        End Sub

        Public Overridable Property Item(ByVal index As Integer) As t Implements System.Collections.Generic.IList(Of t).Item
            Get
                Return LocalCash.Item(index)
            End Get
            Set(ByVal value As t)
                ' The swap happens in the source by remove-then-add, so the new value's source
                ' position can differ from the old one.
                Me.m_SourceCollection.Remove(LocalCash.Item(index))
                Me.m_SourceCollection.Add(value)
                LocalCash.Item(index) = value
            End Set
        End Property

        Public Overridable Sub RemoveAt(ByVal index As Integer) Implements System.Collections.Generic.IList(Of t).RemoveAt
            Me.m_SourceCollection.Remove(LocalCash.Item(index))
            LocalCash.RemoveAt(index)
        End Sub

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return LocalCash.GetEnumerator
        End Function
    End Class

    ''' <summary>
    ''' Filtered view over an IList. Because the source has positions, a view index can be turned
    ''' into a source index by counting matching items, which Insert, the indexer setter and
    ''' RemoveAt rely on.
    ''' </summary>
    <Serializable()> _
    Public Class CashedList(Of t)
        Implements iCashedList(Of t)

        Protected LocalCash As New List(Of t)
        ''' <summary>
        ''' Must be in the same order the cache was built from; the index mapping scans this list
        ''' live.
        ''' </summary>
        Private m_SourceList As IList(Of t)
        Private m_Comparer As Compare(Of t)
        Public Sub New(ByVal sourceList As System.Collections.Generic.IList(Of t), ByVal comparer As Compare(Of t))
            m_SourceList = sourceList
            m_Comparer = comparer
            Me.Refresh()
        End Sub

        Public Overridable ReadOnly Property Comparer() As Compare(Of t) Implements iCashedList(Of t).Comparer
            Get
                Return m_Comparer
            End Get
        End Property

        Public Overridable Sub Refresh() Implements iCashedList(Of t).Refresh
            LocalCash.Clear()
            For Each item As t In m_SourceList
                If m_Comparer(item) Then LocalCash.Add(item)
            Next
        End Sub

        Public Overridable ReadOnly Property SourceCollection() As System.Collections.Generic.ICollection(Of t) Implements iCashedList(Of t).SourceCollection
            Get
                Return m_SourceList
            End Get
        End Property


        ''' <summary>
        ''' Appends to both lists, so the item is last in the source and last in the view; it stays
        ''' in the view until the next Refresh even if the delegate rejects it.
        ''' </summary>
        Public Overridable Sub Add(ByVal item As t) Implements ICollection(Of t).Add
            m_SourceList.Add(item)
            LocalCash.Add(item)
        End Sub

        ''' <summary>
        ''' Removes only the items in the view; the source's other items stay.
        ''' </summary>
        Public Overridable Sub Clear() Implements System.Collections.Generic.ICollection(Of t).Clear
            For Each item As t In LocalCash
                m_SourceList.Remove(item)
            Next
            LocalCash.Clear()
        End Sub

        Public Overridable Function Contains(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Contains
            Return LocalCash.Contains(item)
        End Function

        Public Overridable Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements System.Collections.Generic.ICollection(Of t).CopyTo
            LocalCash.CopyTo(array, arrayIndex)
        End Sub

        Public Overridable ReadOnly Property Count() As Integer Implements System.Collections.Generic.ICollection(Of t).Count
            Get
                Return LocalCash.Count
            End Get
        End Property

        Public Overridable ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.Generic.ICollection(Of t).IsReadOnly
            Get
                Return m_SourceList.IsReadOnly
            End Get
        End Property

        ''' <summary>
        ''' As in the unique lists, the source removal is unconditional and the result reflects only
        ''' the cache.
        ''' </summary>
        Public Overridable Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            m_SourceList.Remove(item)
            Return LocalCash.Remove(item)
        End Function

        Public Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return LocalCash.GetEnumerator
        End Function

        Public Overridable Function IndexOf(ByVal item As t) As Integer Implements System.Collections.Generic.IList(Of t).IndexOf
            Return LocalCash.IndexOf(item)
        End Function

        Public Overridable Sub Insert(ByVal index As Integer, ByVal item As t) Implements System.Collections.Generic.IList(Of t).Insert
            ' View index 0 goes to the very front of the source, ahead of any items the delegate
            ' rejects.
            If index = 0 Then
                m_SourceList.Insert(index, item)
                LocalCash.Insert(index, item)
            Else
                ' Counts matching source items seen so far; when it equals index, g is the source
                ' position of the view's index-th item and the new item goes just before it.
                Dim LocalIndex As Integer
                ' Example: source a,B,c,D with only B and D matching. View index 1 maps to source
                ' index 3. An index past the last match, such as Count, appends to the source.
                For g As Integer = 0 To m_SourceList.Count - 1
                    If m_Comparer(m_SourceList(g)) = True Then
                        If LocalIndex = index Then
                            m_SourceList.Insert(g, item)
                            LocalCash.Insert(index, item)
                            Exit Sub
                        End If
                        LocalIndex += 1
                    End If
                Next
                ' No matching item sits at that view position. The cache insert comes first, so an
                ' index above Count throws before the source is changed.
                LocalCash.Insert(index, item)
                m_SourceList.Add(item)
            End If
        End Sub

        Public Overridable Property Item(ByVal index As Integer) As t Implements System.Collections.Generic.IList(Of t).Item
            Get
                Return LocalCash.Item(index)
            End Get
            Set(ByVal value As t)
                ' Same counting as Insert: with source a,B,c,D where B and D match, view index 1
                ' maps to source index 3 and D is replaced in place in both lists. If no matching
                ' item has that view index, neither list changes and no error is raised.
                Dim LocalIndex As Integer
                For g As Integer = 0 To m_SourceList.Count - 1
                    If m_Comparer(m_SourceList(g)) = True Then
                        If LocalIndex = index Then
                            m_SourceList.Item(g) = value
                            LocalCash.Item(index) = value
                            Exit Property
                        End If
                        LocalIndex += 1
                    End If
                Next
            End Set
        End Property

        Public Overridable Sub RemoveAt(ByVal index As Integer) Implements System.Collections.Generic.IList(Of t).RemoveAt
            ' Same counting as Insert; an index with no matching item leaves both lists unchanged
            ' without an error.
            Dim LocalIndex As Integer
            For g As Integer = 0 To m_SourceList.Count - 1
                If m_Comparer(m_SourceList(g)) = True Then
                    If LocalIndex = index Then
                        m_SourceList.RemoveAt(g)
                        LocalCash.RemoveAt(index)
                        Exit For
                    End If
                    LocalIndex += 1
                End If
            Next
        End Sub

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return LocalCash.GetEnumerator
        End Function
    End Class

End Namespace
