Imports Melderen.Utilities.Collections
Namespace Collections

    Public Delegate Sub ItemAddedRemovedHandler(Of t)(ByVal sender As Object, ByVal e As iCollectionItemEventArgs(Of t))
    ''' <summary>
    ''' This form lets handlers take a concrete event-args type instead of the interface.
    ''' </summary>
    Public Delegate Sub ItemAddedRemovedHandler(Of t, eventArgs As iCollectionItemEventArgs(Of t))(ByVal sender As Object, ByVal e As eventArgs)

End Namespace
