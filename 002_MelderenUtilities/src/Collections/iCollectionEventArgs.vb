' Declares add and remove handler delegates and the argument interfaces they carry. Every argument
' exposes its item, and list arguments add an index.
Imports Melderen.Utilities.Collections
Namespace Collections

    Public Delegate Sub ItemAddedRemovedHandler(Of t)(ByVal sender As Object, ByVal e As iCollectionItemEventArgs(Of t))
    ''' <summary>
    ''' This overload lets handlers take a more specific argument type, and its constraint keeps
    ''' Item available.
    ''' </summary>
    Public Delegate Sub ItemAddedRemovedHandler(Of t, eventArgs As iCollectionItemEventArgs(Of t))(ByVal sender As Object, ByVal e As eventArgs)

    Public Interface iCollectionItemEventArgs(Of t)
        ReadOnly Property Item() As t
    End Interface

    ''' <summary>
    ''' Adds the item's position in the list.
    ''' </summary>
    Public Interface iListItemEventArgs(Of t)
        Inherits iCollectionItemEventArgs(Of t)
        ReadOnly Property Index() As Integer
    End Interface

End Namespace
