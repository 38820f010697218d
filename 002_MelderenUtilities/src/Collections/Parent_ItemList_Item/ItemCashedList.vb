' Extends CashedUniqueList, built over a source collection and comparer, so that each Add, Insert,
' RemoveAt and Delete made through it first changes the base list and then passes the affected
' item to RefreshOtherItemLists, which derived classes implement.
Namespace Collections.Parent_ItemList_Item
<Serializable> _
Public MustInherit Class ItemCashedList(Of t)

    Inherits CashedUniqueList(Of t)

    Public Sub New( _
        ByVal sourceList As ICollection(Of t), _
        ByVal comparer As Compare(Of t))

        MyBase.New(sourceList, comparer)

    End Sub

    ''' <summary>
    ''' Called after each change made through this list; only the derived class knows the other
    ''' views of the item.
    ''' </summary>
    Protected MustOverride Sub RefreshOtherItemLists(ByVal item As t)

    Public Overrides Sub Add(ByVal item As t)

        MyBase.Add(item)
        Me.RefreshOtherItemLists(item)

    End Sub

    Public Overrides Sub Insert( _
        ByVal index As Int32, ByVal item As t)

        MyBase.Insert(index, item)
        Me.RefreshOtherItemLists(item)

    End Sub

    Public Overrides Sub RemoveAt(ByVal index As System.Int32)

        ' Fetched before removal, because afterwards the index points at the next item or past the
        ' end.
        Dim item As t = Me.Item(index)
        MyBase.RemoveAt(index)
        Me.RefreshOtherItemLists(item)

    End Sub

    ''' <summary>
    ''' Refreshes whichever of the two lists is not Nothing; the item itself is not used here.
    ''' </summary>
    Public Overridable Sub ChangeCharacteristic( _
        ByVal item As t, _
        ByVal fromCollection As ItemCashedList(Of t), _
        ByVal toCollection As ItemCashedList(Of t))

        If Not fromCollection Is Nothing Then
            fromCollection.Refresh()
        End If

        If Not toCollection Is Nothing Then
            toCollection.Refresh()
        End If

    End Sub

    Public Shadows Function [Delete]( _
        ByVal item As t) As Boolean

        ' The refresh runs even when Remove returns False.
        Dim res As Boolean = MyBase.Remove(item)
        Me.RefreshOtherItemLists(item)
        Return res

    End Function

End Class
End Namespace
