' Keeps a filtered copy of a source collection. At construction and on each Refresh, every source
' item the comparer accepts is copied into a private list; in the first class the comparer also
' gets a fixed parent object. Count, Contains, CopyTo and enumeration are all answered from that
' list. Add, Clear and Remove pass their changes to the source, so the source owns the items and
' the list is a quick-access view of it. Changes made to the source by other code reach the copy
' only after Refresh is called.
Namespace Collections

    <Serializable()> Public Class CashedCollection(Of t, parentObject)
        Implements iCashedCollection(Of t, parentObject)

        ''' <summary>
        ''' Filtered list built by Refresh; every read is answered from it, so it can lag behind the
        ''' source until the next Refresh.
        ''' </summary>
        Private m_Cash As New List(Of t)
        ''' <summary>
        ''' The caller's collection, kept as a reference; Add, Clear and Remove change it directly,
        ''' so any other holder of the same collection sees those changes.
        ''' </summary>
        Private UnderlyingCollection As ICollection(Of t)
        Private m_Parent As parentObject
        ''' <summary>
        ''' Predicate called with an item and m_Parent; True means the item belongs in the copy.
        ''' </summary>
        Private m_Comparer As Compare(Of t, parentObject)

        Sub New(ByVal col As ICollection(Of t), ByVal parent As parentObject, ByVal comparer As Compare(Of t, parentObject))
            UnderlyingCollection = col
            m_Parent = parent
            m_Comparer = comparer

            ' Refresh runs here so the copy is filled before the first read; a Nothing source
            ' makes the For Each in Refresh throw.
            Refresh()
        End Sub
        ''' <summary>
        ''' Rebuilds the copy from scratch and keeps the source order. Example: a source of {1, 2,
        ''' 3} with a comparer that accepts odd numbers gives a copy of {1, 3} and a Count of 2.
        ''' Calling it while this collection is being enumerated invalidates that enumerator,
        ''' because the enumerator belongs to m_Cash.
        ''' </summary>
        Sub Refresh() Implements iCashedCollection(Of t, parentObject).Refresh
            Dim i As t

            ' Emptying the list first keeps repeated calls from piling up duplicates.
            m_Cash.Clear()
            For Each i In UnderlyingCollection
                If m_Comparer(i, m_Parent) Then
                    m_Cash.Add(i)
                End If
            Next
        End Sub
        Public Sub Add(ByVal item As t) Implements System.Collections.Generic.ICollection(Of t).Add
            UnderlyingCollection.Add(item)
            m_Cash.Add(item)
        End Sub

        Public Sub Clear() Implements System.Collections.Generic.ICollection(Of t).Clear
            ' Only the items of the copy leave the source; those the comparer rejects stay.
            For Each subject As t In GetItemList()

                UnderlyingCollection.Remove(subject)
            Next
            m_Cash.Clear()
        End Sub
        ''' <summary>
        ''' Returns a new list holding the copy's items, so Clear walks a snapshot rather than
        ''' m_Cash itself.
        ''' </summary>
        Private Function GetItemList() As List(Of t)
            Dim list As New List(Of t)
            For Each itm As t In m_Cash
                list.Add(itm)
            Next
            Return list
        End Function
        ''' <summary>
        ''' Answers from the copy only. A source item the comparer rejects gives False, and so does
        ''' one added to the source by other code since the last Refresh.
        ''' </summary>
        Public Function Contains(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Contains
            Return m_Cash.Contains(item)
        End Function

        ''' <summary>
        ''' Copies only the filtered items; the array needs room for Count items starting at
        ''' arrayIndex.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements System.Collections.Generic.ICollection(Of t).CopyTo
            m_Cash.CopyTo(array, arrayIndex)
        End Sub

        Public ReadOnly Property Count() As Integer Implements System.Collections.Generic.ICollection(Of t).Count
            Get
                Return m_Cash.Count
            End Get
        End Property

        ''' <summary>
        ''' Forwarded to the source, since every write lands there.
        ''' </summary>
        Public ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.Generic.ICollection(Of t).IsReadOnly
            Get
                Return UnderlyingCollection.IsReadOnly
            End Get
        End Property

        ' mcashedcollection has to consider the passed collection as the original
        ' with no cash involved in the basic operations.
        ' m_cashedcollection provides is a cash that provides quick access to needed information
        Public Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            Return UnderlyingCollection.Remove(item)
        End Function

        ''' <summary>
        ''' Enumerates the copy, not the source; calling Add, Clear or Refresh during the loop
        ''' invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return m_Cash.GetEnumerator
        End Function

        Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return m_Cash.GetEnumerator
        End Function


        ''' <summary>
        ''' These three properties expose the construction arguments, so callers can reach the
        ''' source directly or build an equivalent view.
        ''' </summary>
        ReadOnly Property Comparer() As Compare(Of t, parentObject) Implements iCashedCollection(Of t, parentObject).Comparer
            Get
                Return m_Comparer
            End Get
        End Property
        ReadOnly Property SourceCollection() As ICollection(Of t) Implements iCashedCollection(Of t, parentObject).SourceCollection
            Get
                Return UnderlyingCollection
            End Get
        End Property
        ReadOnly Property Parent() As parentObject Implements iCashedCollection(Of t, parentObject).Parent
            Get
                Return m_Parent
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same design as the class above, but the comparer sees only the item, with no parent object.
    ''' </summary>
    <Serializable()> Public Class CashedCollection(Of t)
        Implements iCashedCollection(Of t)

        Private m_Cash As New List(Of t)
        Private UnderlyingCollection As ICollection(Of t)
        Private m_Comparer As Compare(Of t)

        Sub New(ByVal col As ICollection(Of t), ByVal comparer As Compare(Of t))
            UnderlyingCollection = col
            m_Comparer = comparer

            Refresh()
        End Sub
        ''' <summary>
        ''' Rebuilds the copy as in the two-argument class, calling the comparer with each item
        ''' alone.
        ''' </summary>
        Sub Refresh() Implements iCashedCollection(Of t).Refresh
            Dim i As t

            m_Cash.Clear()
            For Each i In UnderlyingCollection
                If m_Comparer(i) Then
                    m_Cash.Add(i)
                End If
            Next
        End Sub
        Public Sub Add(ByVal item As t) Implements System.Collections.Generic.ICollection(Of t).Add
            UnderlyingCollection.Add(item)
            m_Cash.Add(item)
        End Sub

        Public Sub Clear() Implements System.Collections.Generic.ICollection(Of t).Clear
            ' Removes from the source only the items held in the copy, then empties the copy;
            ' source items the comparer rejects stay.
            For Each subject As t In GetItemList()

                UnderlyingCollection.Remove(subject)
            Next
            m_Cash.Clear()
        End Sub
        Private Function GetItemList() As List(Of t)
            Dim list As New List(Of t)
            For Each itm As t In m_Cash
                list.Add(itm)
            Next
            Return list
        End Function
        ''' <summary>
        ''' Reads the copy only, so a source item the comparer rejects gives False.
        ''' </summary>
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
                Return UnderlyingCollection.IsReadOnly
            End Get
        End Property

        Public Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            Return UnderlyingCollection.Remove(item)
        End Function

        Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return m_Cash.GetEnumerator
        End Function

        Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return m_Cash.GetEnumerator
        End Function


        ReadOnly Property Comparer() As Compare(Of t) Implements iCashedCollection(Of t).Comparer
            Get
                Return m_Comparer
            End Get
        End Property
        ReadOnly Property SourceCollection() As ICollection(Of t) Implements iCashedCollection(Of t).SourceCollection
            Get
                Return UnderlyingCollection
            End Get
        End Property
    End Class

End Namespace
