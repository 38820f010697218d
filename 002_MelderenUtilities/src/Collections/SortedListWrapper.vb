' Keeps a wrapped list in ascending order of an IComparer by choosing where each item goes, and
' refuses an item that compares equal to one already there. TryAdd does the placement with a
' linear scan, and Add, Insert and the IList indexer setter all fall back to it. Insert keeps the
' requested index only when the item fits strictly between its neighbours there. The source is not
' sorted when wrapped, so placement is only correct if it is already in order. Contains, IndexOf
' and Remove use the list's own equality, not the comparer.
Imports System.Collections.Generic

Namespace Collections
    Public Class SortedListWrapper(Of t)
        ''' <summary>
        ''' a list has the same items of the underlying list but sorted 
        ''' </summary>
        Implements iSortedList(Of t)
        Implements IList(Of t)

        Protected UnderlyingList As IList(Of t)
        Protected Comparer As IComparer(Of t)
        Public Sub New(ByVal sourceList As IList(Of t), ByVal comparer As IComparer(Of t))
            Me.Comparer = comparer
            UnderlyingList = sourceList
        End Sub

        ''' <summary>
        ''' Returns True when an equal item already exists, and then adds nothing; False means it
        ''' was inserted before the first greater item.
        ''' </summary>
        Public Overridable Function TryAdd(ByVal item As t) As Boolean Implements iSortedList(Of t).TryAdd
            Dim g As Integer
            For g = 0 To UnderlyingList.Count - 1
                Dim compResult As Integer = Comparer.Compare(item, UnderlyingList(g))
                If compResult < 0 Then
                    UnderlyingList.Insert(g, item)
                    Return False
                ElseIf compResult = 0 Then
                    Return True
                End If
            Next
            ' After the loop g equals Count, so the item is appended; an empty list gives g = 0.
            UnderlyingList.Insert(g, item)
            Return False
        End Function

        Public Overridable Sub Add(ByVal item As t) Implements System.Collections.Generic.ICollection(Of t).Add
            ' A duplicate makes Add throw rather than silently skip the item.
            If Me.TryAdd(item) Then Throw New Exception
        End Sub

        Public Overridable Sub Clear() Implements System.Collections.Generic.ICollection(Of t).Clear
            UnderlyingList.Clear()
        End Sub

        Public Overridable Function Contains(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Contains
            Return UnderlyingList.Contains(item)
        End Function

        Public Overridable Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements System.Collections.Generic.ICollection(Of t).CopyTo
            UnderlyingList.CopyTo(array, arrayIndex)
        End Sub

        Public Overridable ReadOnly Property Count() As Integer Implements System.Collections.Generic.ICollection(Of t).Count
            Get
                Return UnderlyingList.Count
            End Get
        End Property

        Public Overridable ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.Generic.ICollection(Of t).IsReadOnly
            Get
                Return UnderlyingList.IsReadOnly
            End Get
        End Property

        ''' <summary>
        ''' Removing never breaks the order, so it passes straight through.
        ''' </summary>
        Public Overridable Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            Return UnderlyingList.Remove(item)
        End Function

        Public Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return UnderlyingList.GetEnumerator
        End Function

        Public Overridable Function IndexOf(ByVal item As t) As Integer Implements System.Collections.Generic.IList(Of t).IndexOf
            Return UnderlyingList.IndexOf(item)
        End Function

        Public Overridable Sub Insert(ByVal index As Integer, ByVal item As t) Implements System.Collections.Generic.IList(Of t).Insert
            ' Index 0 is kept only for an item smaller than the current first; anything else is
            ' placed by Add.
            If index = 0 Then
                If UnderlyingList.Count = 0 OrElse Me.Comparer.Compare(item, UnderlyingList(0)) >= 0 Then
                    Me.Add(item)
                    Exit Sub
                End If
            ElseIf index = UnderlyingList.Count Then
                If Me.Comparer.Compare(item, UnderlyingList(UnderlyingList.Count - 1)) <= 0 Then
                    Me.Add(item)
                    Exit Sub
                End If
            Else
                ' A middle index is kept only when the item is strictly between its neighbours; an
                ' index beyond Count reaches here and throws on the lookup.
                If Comparer.Compare(item, UnderlyingList(index - 1)) <= 0 OrElse Comparer.Compare(item, UnderlyingList(index)) >= 0 Then
                    Me.Add(item)
                    Exit Sub
                End If
            End If
            UnderlyingList.Insert(index, item)
        End Sub

        ''' <summary>
        ''' Read-only so callers cannot place a value out of order by index.
        ''' </summary>
        Default Public Overridable ReadOnly Property Item(ByVal index As Integer) As t
            Get
                Return UnderlyingList.Item(index)
            End Get
        End Property
        Private Property iList_Item(ByVal index As Integer) As t Implements IList(Of t).Item
            Get
                Return UnderlyingList.Item(index)
            End Get
            Set(ByVal value As t)
                ' The value is placed by Add, so it may end up at another index; the removal is
                ' not undone if Add throws on a duplicate.
                Me.RemoveAt(index)
                Me.Add(value)
            End Set
        End Property

        Public Overridable Sub RemoveAt(ByVal index As Integer) Implements System.Collections.Generic.IList(Of t).RemoveAt
            UnderlyingList.RemoveAt(index)
        End Sub

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return UnderlyingList.GetEnumerator
        End Function
    End Class
End Namespace
