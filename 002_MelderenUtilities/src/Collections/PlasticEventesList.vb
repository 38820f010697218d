' Keeps items in a private List and raises ItemAdded or ItemRemoved, with the item and its
' position, when items are added, inserted or removed one at a time. Clear and replacing an
' element through Item raise no event, so a listener that tracks contents from events alone misses
' those changes.
Imports System

Namespace Collections

<Serializable()> Public Class PlasticEventesList(Of t)
    Implements IList(Of t)

    Public Event ItemAdded As ItemAddedRemovedHandler(Of t)
    Public Event ItemRemoved As ItemAddedRemovedHandler(Of t)

    Private m_List As New List(Of t)

    Public Sub Add(ByVal item As t) Implements ICollection(Of t).Add
        m_List.Add(item)
        ' The new item is last, so its position is Count - 1 after the add.
        RaiseEvent ItemAdded(Me, NewItemEventArgs(item, m_List.Count - 1))
    End Sub

    Public Sub Clear() Implements ICollection(Of t).Clear
        m_List.Clear()
    End Sub

    Public Function Contains(ByVal item As t) As Boolean Implements ICollection(Of t).Contains
        Return m_List.Contains(item)
    End Function

    Public Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements ICollection(Of t).CopyTo
        m_List.CopyTo(array, arrayIndex)
    End Sub

    Public ReadOnly Property Count() As Integer Implements ICollection(Of t).Count
        Get
            Return m_List.Count
        End Get
    End Property

    Public ReadOnly Property IsReadOnly() As Boolean Implements ICollection(Of t).IsReadOnly
        Get
            Return False
        End Get
    End Property

    Public Function Remove(ByVal item As t) As Boolean Implements ICollection(Of t).Remove
        ' Read before removal, while the item is still at that position. An absent item raises
        ' no event.
        Dim index As Integer = m_List.IndexOf(item)
        ' List.Remove takes out the first match, the same entry IndexOf found, so the index in the
        ' event is right even when the item appears more than once.
        Dim res As Boolean = m_List.Remove(item)
        If res Then RaiseEvent ItemRemoved(Me, NewItemEventArgs(item, index))
        Return res
    End Function

    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements IEnumerable(Of t).GetEnumerator
        Return m_List.GetEnumerator
    End Function

    Public Function IndexOf(ByVal item As t) As Integer Implements IList(Of t).IndexOf
        Return m_List.IndexOf(item)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal item As t) Implements IList(Of t).Insert
        ' An out-of-range index throws from Insert before any event is raised.
        m_List.Insert(index, item)
        RaiseEvent ItemAdded(Me, NewItemEventArgs(item, index))
    End Sub

    Public Property Item(ByVal index As Integer) As t Implements IList(Of t).Item
        Get
            Return m_List.Item(index)
        End Get
        Set(ByVal value As t)
            m_List.Item(index) = value
        End Set
    End Property

    Public Sub RemoveAt(ByVal index As Integer) Implements IList(Of t).RemoveAt
        ' Fetched first because after RemoveAt that position holds the next item; a bad index
        ' throws here with the list unchanged.
        Dim item As t = m_List.Item(index)
        m_List.RemoveAt(index)
        RaiseEvent ItemRemoved(Me, NewItemEventArgs(item, index))
    End Sub

    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return m_List.GetEnumerator
    End Function

    ''' <summary>
    ''' Overridable so a subclass can return a derived ListItemEventArgs for both events.
    ''' </summary>
    Protected Overridable Function NewItemEventArgs(ByVal item As t, ByVal index As Integer) As ListItemEventArgs(Of t)
        Return New ListItemEventArgs(Of t)(item, index)
    End Function
End Class

End Namespace
