' Declares a clear-notification delegate and two predicate delegates over an item, the second also
' receiving a parent object.
Imports Melderen.Utilities.Collections.Parent_ItemList_Item
Namespace Collections

    Public Delegate Sub ClearedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Function Compare(Of t)(ByVal item As t) As Boolean
    Public Delegate Function Compare(Of t, parentObject)(ByVal item As t, ByVal parent As parentObject) As Boolean
End Namespace
