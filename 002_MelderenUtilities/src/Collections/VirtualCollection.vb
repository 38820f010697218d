' Presents the items of a source collection that a comparer accepts for a given parent object,
' without storing a copy. Each enumeration wraps the source's enumerator in the nested Enumerator,
' which skips rejected items, and Count, CopyTo and Clear are all built on that enumeration.
' Because filtering happens on every read, changes made to the source by any code show up at once.
' Writes go straight to the source, and whether an added item is visible depends only on the
' comparer.
Namespace Collections
    <Serializable()> Public Class VirtualCollection(Of t, parentObject)
        Implements ICollection(Of t)

        ''' <summary>
        ''' Kept as a reference; the view holds no items of its own.
        ''' </summary>
        Private m_Col As ICollection(Of t)
        Private m_Parent As parentObject
        Private m_Comparer As Compare(Of t, parentObject)
        Public Sub New(ByVal col As ICollection(Of t), ByVal parent As parentObject, ByVal comparer As Compare(Of t, parentObject))
            m_Col = col
            m_Comparer = comparer
            m_Parent = parent
        End Sub
        ''' <summary>
        ''' The item becomes visible here only if the comparer accepts it with m_Parent.
        ''' </summary>
        Overridable Sub Add(ByVal item As t) Implements ICollection(Of t).Add
            m_Col.Add(item)
        End Sub
        ''' <summary>
        ''' The snapshot from GetItemList is needed because removing from m_Col while enumerating it
        ''' through Me would invalidate the source's enumerator. Source items the comparer rejects
        ''' stay.
        ''' </summary>
        Overridable Sub Clear() Implements ICollection(Of t).Clear
            For Each itm As t In GetItemList()
                m_Col.Remove(itm)
            Next
        End Sub
        ''' <summary>
        ''' Because of AndAlso, the comparer runs only for items the source holds; an accepted item
        ''' missing from the source gives False.
        ''' </summary>
        Overridable Function Contains(ByVal item As t) As Boolean Implements ICollection(Of t).Contains
            Return m_Col.Contains(item) AndAlso m_Comparer(item, m_Parent)
        End Function
        Overridable Sub CopyTo(ByVal array() As t, ByVal arrayIndex As Integer) Implements ICollection(Of t).CopyTo
            GetItemList().CopyTo(array, arrayIndex)
        End Sub

        ''' <summary>
        ''' Collects the filtered items into a new list in source order, calling the comparer once
        ''' per source item.
        ''' </summary>
        Private Function GetItemList() As List(Of t)
            Dim list As New List(Of t)
            For Each itm As t In Me
                list.Add(itm)
            Next
            Return list
        End Function

        ''' <summary>
        ''' Recounted by a full filtered enumeration on each call, so the cost grows with the size
        ''' of the source, not of the result. Example: a source of 1000 items with 3 accepted calls
        ''' the comparer 1000 times and returns 3.
        ''' </summary>
        Overridable ReadOnly Property Count() As Integer Implements ICollection(Of t).Count
            Get
                Dim i As Integer
                For Each itm As t In Me
                    i += 1
                Next
                Return i
            End Get
        End Property

        Overridable ReadOnly Property IsReadOnly() As Boolean Implements ICollection(Of t).IsReadOnly
            Get
                Return m_Col.IsReadOnly
            End Get
        End Property

        Overridable Function Remove(ByVal item As t) As Boolean Implements ICollection(Of t).Remove
            Return m_Col.Remove(item)
        End Function

        Overridable Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of t) Implements System.Collections.Generic.IEnumerable(Of t).GetEnumerator
            ' Builds a new Enumerator over a fresh source enumerator on each call, so separate
            ' loops do not share a position.
            Return New Enumerator(m_Col.GetEnumerator, m_Parent, m_Comparer)
        End Function
        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Class Enumerator
            Implements IEnumerator(Of t)

            Private m_E As IEnumerator(Of t)
            Private m_Comparer As Compare(Of t, parentObject)
            Private m_Parent As parentObject
            ''' <summary>
            ''' Last accepted item; it holds the default value before the first successful MoveNext
            ''' and after Reset.
            ''' </summary>
            Private m_Current As t

            Friend Sub New(ByVal e As IEnumerator(Of t), ByVal parent As parentObject, ByVal comparer As Compare(Of t, parentObject))
                m_E = e
                m_Parent = parent
                m_Comparer = comparer
            End Sub

            Overridable ReadOnly Property Current() As t Implements IEnumerator(Of t).Current
                Get
                    Return m_Current
                End Get
            End Property

            Private ReadOnly Property Current1() As Object Implements IEnumerator.Current
                Get
                    Return m_Current
                End Get
            End Property


            ''' <summary>
            ''' Advances the source until it reaches an item the comparer accepts. Example: with a
            ''' source of {a, b, c} where only b is accepted, the first call skips a and returns
            ''' True with Current b; the second call skips c and returns False.
            ''' </summary>
            Overridable Function MoveNext() As Boolean Implements IEnumerator(Of t).MoveNext
                While m_E.MoveNext
                    If m_Comparer(m_E.Current, m_Parent) Then
                        m_Current = m_E.Current
                        Return True
                    End If
                End While
                Return False
            End Function

            ''' <summary>
            ''' Resets the source enumerator and clears Current, so the next MoveNext starts
            ''' filtering from the first item again.
            ''' </summary>
            Overridable Sub Reset() Implements IEnumerator(Of t).Reset
                m_E.Reset()
                m_Current = Nothing
            End Sub


#Region " IDisposable Support "
            ' IDisposable
            Private disposedValue As Boolean = False
            ''' <summary>
            ''' The first call marks the enumerator as disposed, and the references are dropped only
            ''' if disposing is True; later calls change nothing.
            ''' </summary>
            Protected Overridable Sub Dispose(ByVal disposing As Boolean)
                If Not Me.disposedValue Then
                    If disposing Then
                        m_Current = Nothing
                        m_E = Nothing
                        m_Parent = Nothing
                    End If
                End If
                Me.disposedValue = True
            End Sub

            Overridable Sub Dispose() Implements IDisposable.Dispose
                Dispose(True)
                GC.SuppressFinalize(Me)
            End Sub
#End Region

        End Class
        ''' <summary>
        ''' These three properties expose the construction arguments unchanged.
        ''' </summary>
        ReadOnly Property Comparer() As Compare(Of t, parentObject)
            Get
                Return m_Comparer
            End Get
        End Property
        ReadOnly Property SourceCollection() As ICollection(Of t)
            Get
                Return m_Col
            End Get
        End Property
        ReadOnly Property Parent() As parentObject
            Get
                Return m_Parent
            End Get
        End Property
    End Class
End Namespace
