' Forwards every IList member unchanged to a wrapped list held in UnderlyingList. All members are
' Overridable, so a subclass can intercept just the operations it needs and call MyBase for the
' actual change, as ReportingListWrapper does for writes.
Imports System.Collections.Generic

Namespace Collections
    Public MustInherit Class ListWrapperBase(Of t)
        Implements iListWrapper(Of t)

        ''' <summary>
        ''' The caller's list itself: changes through the wrapper and through the original reference
        ''' are seen by both.
        ''' </summary>
        Protected UnderlyingList As IList(Of t)

        ''' <summary>
        ''' No null check; a null list makes the first member call throw.
        ''' </summary>
        Public Sub New(ByVal sourceList As IList(Of t))
            UnderlyingList = sourceList
        End Sub

        Public Overridable Sub Add(ByVal item As t) Implements System.Collections.Generic.ICollection(Of t).Add
            UnderlyingList.Add(item)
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

        Public Overridable Function Remove(ByVal item As t) As Boolean Implements System.Collections.Generic.ICollection(Of t).Remove
            Return UnderlyingList.Remove(item)
        End Function

        ''' <summary>
        ''' Enumeration is the wrapped list's own, so changing the list while enumerating follows
        ''' that list's rules.
        ''' </summary>
        Public Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            Return UnderlyingList.GetEnumerator
        End Function

        Public Overridable Function IndexOf(ByVal item As t) As Integer Implements System.Collections.Generic.IList(Of t).IndexOf
            Return UnderlyingList.IndexOf(item)
        End Function

        Public Overridable Sub Insert(ByVal index As Integer, ByVal item As t) Implements System.Collections.Generic.IList(Of t).Insert
            UnderlyingList.Insert(index, item)
        End Sub

        ''' <summary>
        ''' Default, so a subclass's wrapper(i) syntax reaches the same overridable property.
        ''' </summary>
        Default Public Overridable Property Item(ByVal index As Integer) As t Implements System.Collections.Generic.IList(Of t).Item
            Get
                Return UnderlyingList.Item(index)
            End Get
            Set(ByVal value As t)
                UnderlyingList.Item(index) = value
            End Set
        End Property

        Public Overridable Sub RemoveAt(ByVal index As Integer) Implements System.Collections.Generic.IList(Of t).RemoveAt
            UnderlyingList.RemoveAt(index)
        End Sub

        ''' <summary>
        ''' The non-generic enumerator also comes from the wrapped list, so both enumeration paths
        ''' see the same items.
        ''' </summary>
        Protected Overridable Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return UnderlyingList.GetEnumerator
        End Function
    End Class
End Namespace
