Imports System.ComponentModel
Imports System
Imports Melderen.Utilities.Collections

Namespace Collections

''' <summary>
''' List form of EventedCollectionWrapper: events carry both the item and its index. Changes made to
''' the source list directly raise no events.
''' </summary>
<Serializable()> Public MustInherit Class EventedListWrapper(Of t, eventArguments As iListItemEventArgs(Of t))
    Implements iEventedList(Of t, eventArguments)


    ''' <summary>
    ''' Raised by Add and Insert through RaiseItemAddedEvent, after the wrapped list already holds
    ''' the item, so handlers see the new Count and can read the item at the reported index.
    ''' </summary>
    Public Event ItemAdded As ItemAddedRemovedHandler(Of t, eventArguments) Implements iEventedList(Of t, eventArguments).ItemAdded
    ''' <summary>
    ''' Raised by Remove and RemoveAt through RaiseItemRemovedEvent, after the item has left the
    ''' wrapped list; the reported index is where it sat before removal.
    ''' </summary>
    Public Event ItemRemoved As ItemAddedRemovedHandler(Of t, eventArguments) Implements iEventedList(Of t, eventArguments).ItemRemoved
    Public Event Cleared As ClearedEventHandler Implements iEventedList(Of t, eventArguments).Cleared


    ''' <summary>
    ''' Every member reads and writes through this list as it was passed in; it is not checked for
    ''' Nothing, so a Nothing list fails at the first member call rather than in the constructor.
    ''' </summary>
    Private m_List As IList(Of t)


    Public Sub New(ByVal list As IList(Of t))
        Me.m_List = list
    End Sub

    ''' <summary>
    ''' Called once per ItemAdded or ItemRemoved event to build its payload; a derived class chooses
    ''' the argument type here and receives the item and index unchanged.
    ''' </summary>
    Protected MustOverride Function NewEventArgs(ByVal item As t, ByVal index As Integer) As eventArguments

    ''Strongly Typed imlementation

    Public Overridable Sub Add(ByVal item As t) Implements ICollection(Of t).Add
        m_List.Add(item)
        ' Count - 1 is the new item's position only if the wrapped list appends on Add.
        Me.RaiseItemAddedEvent(item, m_List.Count - 1)
    End Sub


    Public Overridable Sub Clear() Implements ICollection(Of t).Clear
        ' If the wrapped list throws, the exception leaves before RaiseClearedEvent, so no event
        ' is raised for a change that did not happen.
        m_List.Clear()
        ' Only Cleared is raised; listeners get no ItemRemoved for the items that were in the
        ' list.
        Me.RaiseClearedEvent()
    End Sub

    Public Overridable Function Contains(ByVal item As t) As Boolean Implements ICollection(Of t).Contains
        Return m_List.Contains(item)
    End Function

    Public Overridable Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements ICollection(Of t).CopyTo
        m_List.CopyTo(array, arrayIndex)
    End Sub

    Public Overridable ReadOnly Property Count() As Integer Implements ICollection(Of t).Count
        Get
            Return m_List.Count
        End Get
    End Property

    Public Overridable ReadOnly Property IsReadOnly() As Boolean Implements ICollection(Of t).IsReadOnly
        Get
            Return m_List.IsReadOnly
        End Get
    End Property

    Public Overridable Function Remove(ByVal item As t) As Boolean Implements ICollection(Of t).Remove
        Dim res As Boolean
        ' The index is read before removal, since afterwards the item is no longer at that
        ' position. An item that is not in the list raises no event.
        Dim index As Integer = m_List.IndexOf(item)
        ' When the item occurs more than once, IndexOf gives the first position and a list
        ' following the IList(Of T) contract also removes the first occurrence; for {a, b, a},
        ' Remove(a) reports index 0 and leaves {b, a}.
        res = m_List.Remove(item)
        If res Then Me.RaiseItemRemovedEvent(item, index)
        Return res
    End Function

    Public Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements ICollection(Of t).GetEnumerator
        Return m_List.GetEnumerator
    End Function

    Public Overridable Function IndexOf(ByVal item As t) As Integer Implements iEventedList(Of t, eventArguments).IndexOf
        Return m_List.IndexOf(item)
    End Function

    Public Overridable Sub Insert(ByVal index As Integer, ByVal item As t) Implements iEventedList(Of t, eventArguments).Insert
        ' An index equal to Count appends, so Insert(3, x) on a three-item list reports index 3;
        ' an out-of-range index throws here, before any event.
        m_List.Insert(index, item)
        ' Reports the requested index, where the item sits once Insert has shifted later items up.
        RaiseItemAddedEvent(item, index)
    End Sub

    Public Overridable Property Item(ByVal index As Integer) As t Implements iEventedList(Of t, eventArguments).Item
        Get
            Return m_List.Item(index)
        End Get
        Set(ByVal value As t)
            ' Replacing an element raises neither ItemAdded nor ItemRemoved.
            m_List.Item(index) = value
        End Set
    End Property

    Public Overridable Sub RemoveAt(ByVal index As Integer) Implements iEventedList(Of t, eventArguments).RemoveAt
        ' The item is read first so the ItemRemoved event can carry it after it has left the list.
        Dim item As t = m_List.Item(index)
        m_List.RemoveAt(index)
        Me.RaiseItemRemovedEvent(item, index)
    End Sub


    ''' <summary>
    ''' Non-generic enumeration hands out the same enumerator as the generic GetEnumerator above.
    ''' </summary>
    Private Function GetEnumeratorObject() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return m_List.GetEnumerator
    End Function

    ''' <summary>
    ''' All three events pass through these overridable methods, so a derived class can change or
    ''' suppress notification in one place. RaiseEvent runs handlers synchronously on the calling
    ''' thread; if a handler throws, the list change has already been made and the exception reaches
    ''' the caller of Add, Insert, Remove or RemoveAt.
    ''' </summary>
    Protected Overridable Sub RaiseItemAddedEvent(ByVal item As t, ByVal index As Integer)
        RaiseEvent ItemAdded(Me, NewEventArgs(item, index))
    End Sub

    Protected Overridable Sub RaiseItemRemovedEvent(ByVal item As t, ByVal index As Integer)
        RaiseEvent ItemRemoved(Me, NewEventArgs(item, index))
    End Sub

    Protected Overridable Sub RaiseClearedEvent()
        ' Cleared carries a plain EventArgs, with no item or index.
        RaiseEvent Cleared(Me, New System.EventArgs())
    End Sub


End Class

''' <summary>
''' Fixes the argument type to iListItemEventArgs(Of t), so callers need not supply a second type
''' parameter or implement NewEventArgs.
''' </summary>
<Serializable()> Public Class EventedListWrapper(Of t)
    Inherits EventedListWrapper(Of t, iListItemEventArgs(Of t))
    Implements iEventedList(Of t)

    Public Sub New(ByVal list As IList(Of t))
        MyBase.New(list)
    End Sub


    Protected Overrides Function NewEventArgs(ByVal item As t, ByVal index As Integer) As Utilities.Collections.iListItemEventArgs(Of t)
        ' The index is passed through as given, so handlers see the same position the base class
        ' computed.
        Return New ListItemEventArgs(Of t)(item, index)
    End Function
End Class

''' <summary>
''' Wraps a non-generic list by adapting it to IList(Of Object) first, so every item appears as
''' Object in members and events.
''' </summary>
<Serializable()> Public Class EventedListWrapper
    Inherits EventedListWrapper(Of Object)

    ''' <summary>
    ''' The list is passed on through ObjectList, so any non-generic list can be wrapped.
    ''' </summary>
    Public Sub New(ByVal list As IList)
        MyBase.New(New ObjectList(list))
    End Sub

    ''' <summary>
    ''' Reads and writes a non-generic list as an IList(Of Object); every member forwards to it.
    ''' </summary>
    <Serializable()> Private Class ObjectList
        Implements IList(Of Object)

        ''' <summary>
        ''' The non-generic list that all ObjectList members forward to.
        ''' </summary>
        Private m_List As IList

        Public Sub New(ByVal list As IList)
            m_List = list
        End Sub

        Public Sub Add(ByVal item As Object) Implements ICollection(Of Object).Add
            m_List.Add(item)
        End Sub

        Public Sub Clear() Implements ICollection(Of Object).Clear
            m_List.Clear()
        End Sub

        Public Function Contains(ByVal item As Object) As Boolean Implements ICollection(Of Object).Contains
            Return m_List.Contains(item)
        End Function

        Public Sub CopyTo(ByVal array() As Object, ByVal arrayIndex As Integer) Implements ICollection(Of Object).CopyTo
            m_List.CopyTo(array, arrayIndex)
        End Sub

        Public ReadOnly Property Count() As Integer Implements ICollection(Of Object).Count
            Get
                Return m_List.Count
            End Get
        End Property

        Public ReadOnly Property IsReadOnly() As Boolean Implements ICollection(Of Object).IsReadOnly
            Get
                Return m_List.IsReadOnly
            End Get
        End Property

        Public Function Remove(ByVal item As Object) As Boolean Implements ICollection(Of Object).Remove
            Dim index As Integer = m_List.IndexOf(item)
            ' Non-generic IList.Remove returns nothing, so the position is found first; this
            ' yields the Boolean ICollection(Of Object).Remove needs. For an absent item IndexOf
            ' returns -1, nothing is removed and the result is False.
            If index >= 0 Then m_List.RemoveAt(index)
            Return index >= 0
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Object) Implements IEnumerable(Of Object).GetEnumerator
            ' Cast(Of Object) wraps the non-generic enumerator lazily; no element can fail the
            ' cast, since every element is already an Object.
            Return m_List.Cast(Of Object)().GetEnumerator()
        End Function

        Private Function GetEnumeratorObject() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Returns the list's own non-generic enumerator directly, without the Cast wrapper.
            Return m_List.GetEnumerator
        End Function

        Public Function IndexOf(ByVal item As Object) As Integer Implements IList(Of Object).IndexOf
            Return m_List.IndexOf(item)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal item As Object) Implements IList(Of Object).Insert
            m_List.Insert(index, item)
        End Sub

        Public Property Item(ByVal index As Integer) As Object Implements IList(Of Object).Item
            Get
                Return m_List.Item(index)
            End Get
            Set(ByVal value As Object)
                m_List.Item(index) = value
            End Set
        End Property

        Public Sub RemoveAt(ByVal index As Integer) Implements IList(Of Object).RemoveAt
            m_List.RemoveAt(index)
        End Sub
    End Class

End Class


''' <summary>
''' Carries only the affected item, set once in the constructor and exposed read-only.
''' </summary>
<Serializable()> Public Class CollectionItemEventArgs(Of T)
    Inherits EventArgs
    Implements iCollectionItemEventArgs(Of T)

    Dim m_Item As T
    Public Sub New(ByVal item As T)
        m_Item = item
    End Sub

    Public ReadOnly Property Item() As T Implements iCollectionItemEventArgs(Of T).Item
        Get
            Return m_Item
        End Get
    End Property
End Class

''' <summary>
''' Adds the item's position to the item; EventedListWrapper(Of t) builds these for its ItemAdded
''' and ItemRemoved events.
''' </summary>
<Serializable()> Public Class ListItemEventArgs(Of T)
    Inherits CollectionItemEventArgs(Of T)
    Implements iListItemEventArgs(Of T)

    Dim m_Index As Integer
    Public Sub New(ByVal item As T)
        MyBase.New(item)
        ' -1 marks an event with no known position.
        m_Index = -1
    End Sub

    Public Sub New(ByVal item As T, ByVal index As Integer)
        MyBase.New(item)
        ' The index is stored as given and not range-checked.
        Me.m_Index = index
    End Sub


    Public ReadOnly Property Index() As Integer Implements iListItemEventArgs(Of T).Index
        Get
            ' Returns -1 when the one-argument constructor was used, otherwise the index passed
            ' in.
            Return m_Index
        End Get
    End Property
End Class

''' <summary>
''' Non-generic form for Object items, forwarding both constructors unchanged.
''' </summary>
<Serializable()> Public Class ListItemEventArgs
    Inherits ListItemEventArgs(Of Object)

    Public Sub New(ByVal item As Object)
        MyBase.New(item)
    End Sub

    Public Sub New(ByVal item As Object, ByVal index As Integer)
        MyBase.New(item, index)
    End Sub
End Class

End Namespace
