' Wraps an existing collection so that adding, removing and clearing raise events, while every
' other member forwards to the wrapped collection unchanged. Each event is raised only after the
' wrapped call returns, and item events get their arguments from NewEventArgs, which the
' one-parameter subclass fills with a CollectionItemEventArgs.
Imports System.ComponentModel
Imports System
Imports Melderen.Utilities.Collections




Namespace Collections

<Serializable()> Public MustInherit Class EventedCollectionWrapper(Of t, eventArguments As iCollectionItemEventArgs(Of t))
    Implements iEventedCollection(Of t, eventArguments)

    Public Event ItemAdded As ItemAddedRemovedHandler(Of t, eventArguments) Implements iEventedCollection(Of t, eventArguments).ItemAdded
    Public Event ItemRemoved As ItemAddedRemovedHandler(Of t, eventArguments) Implements iEventedCollection(Of t, eventArguments).ItemRemoved
    Public Event Cleared As ClearedEventHandler Implements iEventedCollection(Of t, eventArguments).Cleared


    ''' <summary>
    ''' Kept as the reference passed in, so changes made straight to the source collection raise no
    ''' events.
    ''' </summary>
    Private m_Col As ICollection(Of t)

    Public Sub New(ByVal sourceCollection As ICollection(Of t))
        Me.m_Col = sourceCollection
    End Sub


    ''' <summary>
    ''' Called once per ItemAdded or ItemRemoved event, with the item that was added or removed.
    ''' </summary>
    Protected MustOverride Function NewEventArgs(ByVal item As t) As eventArguments


    'Strongly Typed imlementation
    Public Overridable Sub Add(ByVal item As t) Implements ICollection(Of t).Add
        m_Col.Add(item)
        ' If the wrapped Add throws, this line is not reached and no event fires.
        OnItemAddedEvent(item)
    End Sub

    Public Overridable Sub Clear() Implements ICollection(Of t).Clear
        m_Col.Clear()
        ' Raised even when the collection was already empty, and as a single Cleared event rather
        ' than one ItemRemoved per item.
        OnClearedEvent()

    End Sub

    Public Overridable Function Contains(ByVal item As t) As Boolean Implements ICollection(Of t).Contains
        Return m_Col.Contains(item)
    End Function

    Public Overridable Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements ICollection(Of t).CopyTo
        m_Col.CopyTo(array, arrayIndex)

    End Sub

    Public Overridable ReadOnly Property Count() As Integer Implements ICollection(Of t).Count
        Get
            Return m_Col.Count
        End Get
    End Property

    Public Overridable ReadOnly Property IsReadOnly() As Boolean Implements ICollection(Of t).IsReadOnly
        Get
            Return m_Col.IsReadOnly
        End Get
    End Property

    Public Overridable Function Remove(ByVal item As t) As Boolean Implements ICollection(Of t).Remove
        Dim res As Boolean = m_Col.Remove(item)
        ' An item that was not present leaves the collection unchanged and raises nothing.
        If res Then OnItemRemovedEvent(item)
        Return res
    End Function

    Public Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements ICollection(Of t).GetEnumerator

        Return m_Col.GetEnumerator
    End Function

    Private Function GetEnumeratorObject() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return m_Col.GetEnumerator
    End Function

    ''' <summary>
    ''' Overridable so subclasses can act before or after the event, or skip raising it.
    ''' </summary>
    Protected Overridable Sub OnItemAddedEvent(ByVal item As t)
        RaiseEvent ItemAdded(Me, NewEventArgs(item))

    End Sub

    Protected Overridable Sub OnItemRemovedEvent(ByVal item As t)
        RaiseEvent ItemRemoved(Me, NewEventArgs(item))

    End Sub

    Protected Overridable Sub OnClearedEvent()
        RaiseEvent Cleared(Me, New System.EventArgs())

    End Sub
End Class


Public MustInherit Class EventedCollectionWrapper(Of t)
    Inherits EventedCollectionWrapper(Of t, iCollectionItemEventArgs(Of t))
    Implements iEventedCollection(Of t)

    Public Sub New(ByVal sourceCollection As ICollection(Of t))
        MyBase.New(sourceCollection)
    End Sub

    ''' <summary>
    ''' Supplies the event arguments for the two-parameter base when callers need no custom argument
    ''' type.
    ''' </summary>
    Protected Overrides Function NewEventArgs(ByVal item As t) As iCollectionItemEventArgs(Of t)
        Return New CollectionItemEventArgs(Of t)(item)
    End Function
End Class

End Namespace
