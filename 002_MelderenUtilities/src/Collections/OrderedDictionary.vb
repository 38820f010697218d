' Keeps items sorted by integer grade, ascending, in one List of ItemGrade, allowing several items
' with the same grade. A SortedDictionary maps each grade present to the index of its first entry;
' Add looks up the insert position there and RemoveAt keeps it correct by shifting the starts of
' all higher grades. A new item of an existing grade goes to the top of its group, so within a
' grade the newest item comes first. FlexibleBestOfDictionary builds on this to keep only the
' highest grades, adding through the base and then dropping entries from index 0, where the lowest
' grades sit. ItemGrade pairs an item with its grade.
Imports System.Collections.Generic

Namespace Collections
    <Serializable()> _
    Public Class OrderedDictionary(Of t As Class)
        Implements IList(Of ItemGrade(Of t))

        ''' <summary>
        ''' Q: Why don't use an SortedDictionary(Of Integer, t) ?
        ''' A: Because some values may have equal grades
        ''' </summary>
        Private m_List As New List(Of ItemGrade(Of t))
        ''' <summary>
        ''' Grade to index of that grade's first entry in m_List; ascending keys, so its enumeration
        ''' goes from low to high grades.
        ''' </summary>
        Private m_GradesIndexDic As New SortedDictionary(Of Integer, Integer)

        ''' <summary>
        ''' Add a new Item
        ''' </summary>
        ''' <returns>top index of the grade</returns>
        Public Overridable Function Add(ByVal item As t, ByVal grade As Integer) As Integer
            ' Example: grades [1, 1, 3] with map {1:0, 3:2}. Adding grade 1 inserts at 0 and
            ' shifts 3 to 3. Adding grade 2 instead finds 3 as the first higher key, inserts at 2,
            ' moves 3 to 3 and adds 2:2.
            Dim index As Integer
            If m_GradesIndexDic.TryGetValue(grade, index) Then
                m_List.Insert(index, New ItemGrade(Of t)(item, grade))
                Me.UpdateGradesIndexDic(grade, +1)
            Else
                ' With no higher grade the item goes at the end.
                index = m_List.Count
                Dim higherGradeFound As Boolean
                Dim indexesList As New List(Of Integer)
                For Each kv As KeyValuePair(Of Integer, Integer) In m_GradesIndexDic
                    If grade < kv.Key Then
                        If higherGradeFound = False Then
                            higherGradeFound = True
                            index = kv.Value
                        End If
                        indexesList.Add(kv.Key)
                    End If
                Next
                ' Every higher grade's group moves down one place because of the insert below.
                For Each g As Integer In indexesList
                    m_GradesIndexDic(g) += 1
                Next
                m_GradesIndexDic.Add(grade, index)
                m_List.Insert(index, New ItemGrade(Of t)(item, grade))
            End If
            Return index
        End Function

        ''' <summary>
        ''' Me.Add is Overridable, so this interface Add, like the private Insert, goes through a
        ''' subclass's Add.
        ''' </summary>
        Protected Overridable Sub Add(ByVal item As ItemGrade(Of t)) Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).Add
            Me.Add(item.Item, item.Grade)
        End Sub

        Public Sub Clear() Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).Clear
            m_List.Clear()
            m_GradesIndexDic.Clear()
        End Sub

        Private Function Contains(ByVal item As ItemGrade(Of t)) As Boolean Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).Contains
            Return m_List.Contains(item)
        End Function

        Public Function Contains(ByVal item As t) As Boolean
            For Each vp As ItemGrade(Of t) In m_List
                ' Is compares references, so an equal but separate object is not found.
                If vp.Item Is item Then
                    Return True
                End If
            Next
            Return False
        End Function

        Public Sub CopyTo(ByVal array() As ItemGrade(Of t), ByVal arrayIndex As Integer) Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).CopyTo
            m_List.CopyTo(array, arrayIndex)
        End Sub

        Public ReadOnly Property Count() As Integer Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).Count
            Get
                Return m_List.Count
            End Get
        End Property

        Public ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).IsReadOnly
            Get
                Return False
            End Get
        End Property

        Private Function Remove(ByVal item As ItemGrade(Of t)) As Boolean Implements System.Collections.Generic.ICollection(Of ItemGrade(Of t)).Remove
            Dim index As Integer = Me.IndexOf(item)
            If index < 0 Then Return False
            Me.RemoveAt(index)
            Return True
        End Function

        ''' <summary>
        ''' Remove an item by its value
        ''' </summary>
        Public Function Remove(ByVal item As t) As Boolean
            ' A missing item gives -1 and answers False.
            Dim index As Integer = Me.IndexOf(item)
            If index < 0 Then Return False
            Me.RemoveAt(index)
            Return True
        End Function

        ''' <summary>
        ''' Looks only at the two neighbours, which is enough because equal grades are kept next to
        ''' each other.
        ''' </summary>
        Private Function IsOnlyGroupElement(ByVal grade As Integer, ByVal index As Integer) As Boolean
            ' the left or the right values are not from the same grade
            If m_List.Count < 1 Then Return True
            If index > 0 Then
                If m_List(index - 1).Grade = grade Then Return False
            End If
            If index < m_List.Count - 1 Then
                If m_List(index + 1).Grade = grade Then Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Grades equal to startGrade are not moved: their first entry keeps its index after an
        ''' insert at the top or a removal inside the group.
        ''' </summary>
        Private Sub UpdateGradesIndexDic(ByVal startGrade As Integer, ByVal indexIncrement As Integer)
            Dim indexesList As New List(Of Integer)
            For Each kv As KeyValuePair(Of Integer, Integer) In m_GradesIndexDic
                If kv.Key > startGrade Then indexesList.Add(kv.Key)
            Next
            For Each g As Integer In indexesList
                m_GradesIndexDic(g) += indexIncrement
            Next
        End Sub

        ''' <summary>
        ''' Removes the entries from startIndex to endIndex, both included, one at a time through
        ''' RemoveAt, so the first-index map stays valid.
        ''' </summary>
        ''' <param name="startIndex">top index of startGrade</param>
        ''' <param name="endIndex">bottom index of endGrade</param>
        Public Function RemoveRange(ByVal startIndex As Integer, ByVal endIndex As Integer) As Boolean
            ' The loop runs endIndex - startIndex + 1 times, each time removing at startIndex
            ' since the later entries move up; with endIndex below startIndex nothing is removed.
            For g As Integer = startIndex To endIndex
                Me.RemoveAt(startIndex)
            Next
        End Function

        Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of ItemGrade(Of t)) Implements System.Collections.Generic.IEnumerable(Of ItemGrade(Of t)).GetEnumerator
            Return m_List.GetEnumerator
        End Function

        Public Function IndexOf(ByVal item As ItemGrade(Of t)) As Integer Implements System.Collections.Generic.IList(Of ItemGrade(Of t)).IndexOf
            Return m_List.IndexOf(item)
        End Function

        ''' <summary>
        ''' Linear scan by reference; -1 when the item is not there.
        ''' </summary>
        Public Function IndexOf(ByVal item As t) As Integer
            For g As Integer = 0 To m_List.Count - 1
                If m_List.Item(g).Item Is item Then
                    Return g
                End If
            Next
            Return -1
        End Function

        Private Sub Insert(ByVal index As Integer, ByVal item As ItemGrade(Of t)) Implements System.Collections.Generic.IList(Of ItemGrade(Of t)).Insert
            ' The index is ignored: the grade alone decides the position.
            Me.Add(item.Item, item.Grade)
        End Sub

        Default Public Property Item(ByVal index As Integer) As ItemGrade(Of t) Implements System.Collections.Generic.IList(Of ItemGrade(Of t)).Item
            Get
                Return m_List.Item(index)
            End Get
            Set(ByVal value As ItemGrade(Of t))
                ' Only an item of the same grade may take the slot, so the grade order and the
                ' first-index map stay valid.
                If m_List.Item(index).Grade = value.Grade Then
                    m_List.Item(index) = value
                Else
                    Err.Raise(0, Me, "Index of the new item do not match the index of the existing item")
                End If
            End Set
        End Property

        Public Sub RemoveAt(ByVal index As Integer) Implements System.Collections.Generic.IList(Of ItemGrade(Of t)).RemoveAt
            ' The grade is read before the entry is removed so the map can be updated afterwards.
            Dim g As Integer = m_List.Item(index).Grade
            If Me.IsOnlyGroupElement(g, index) Then
                m_GradesIndexDic.Remove(g)
            End If
            m_List.RemoveAt(index)
            ' Entries after the removed one move up one place, so every higher grade's start drops
            ' by one.
            Me.UpdateGradesIndexDic(g, -1)
        End Sub

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return m_List.GetEnumerator
        End Function
    End Class

    ''' <summary>
    ''' Keeps roughly the BestOfCount highest-graded items and counts every Add call in
    ''' AdditionAttemptsCount.
    ''' </summary>
    <Serializable()> _
    Public Class FlexibleBestOfDictionary(Of t As Class)
        Inherits OrderedDictionary(Of t)
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Set after MyBase.New in both constructors; 5 unless the constructor argument or the
        ''' property sets another value.
        ''' </summary>
        Private m_BestOfCount As Integer = 5

        Public Sub New(ByVal bestOfCount As Integer)
            MyBase.New()
            m_BestOfCount = bestOfCount
        End Sub

        Public Property BestOfCount() As Integer
            Get
                Return m_BestOfCount
            End Get
            Set(ByVal value As Integer)
                m_BestOfCount = value
            End Set
        End Property

        Private m_AdditionAttemptsCount As Integer
        Public ReadOnly Property AdditionAttemptsCount() As Integer
            Get
                Return m_AdditionAttemptsCount
            End Get
        End Property

        Protected Overridable Overloads Function AddForSure(ByVal Item As t, ByVal grade As Integer) As Integer
            ' MyBase.Add bypasses the filtering in the override below.
            MyBase.Add(Item, grade)
        End Function
        Public Overrides Function Add(ByVal item As t, ByVal grade As Integer) As Integer
            m_AdditionAttemptsCount += 1
            ' Above the limit, a grade higher than the lowest is added and the surplus is removed
            ' from the front. Example: limit 5, Count 6, after the add Count 7, RemoveRange(0, 1)
            ' removes two entries, leaving 5.
            If MyBase.Count > m_BestOfCount Then
                If grade > MyBase.Item(0).Grade Then
                    Me.AddForSure(item, grade)
                    Me.RemoveRange(0, MyBase.Count - m_BestOfCount - 1)
                End If
            ElseIf MyBase.Count = m_BestOfCount Then
                ' When the grades differ, the item is added and index 0 dropped; a new grade at or
                ' below the lowest is inserted at index 0, so it is the entry removed. Example:
                ' limit 3, grades [2, 5, 7], adding 4 gives [4, 5, 7].
                If MyBase.Item(0).Grade < MyBase.Item(MyBase.Count - 1).Grade Then
                    Me.AddForSure(item, grade)
                    Me.RemoveAt(0)
                ElseIf grade > MyBase.Item(0).Grade Then
                    Me.AddForSure(item, grade)
                    Me.RemoveRange(0, MyBase.Count - m_BestOfCount - 1)
                End If
            Else
                Me.AddForSure(item, grade)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Value type: a copy read from the list is not the stored entry, so changing its Grade or Item
    ''' leaves the list unchanged.
    ''' </summary>
    <Serializable()> _
    Public Structure ItemGrade(Of t As Class)
        Sub New(ByVal item As t, ByVal grade As Integer)
            m_Item = item
            m_Grade = grade
        End Sub
        Private m_Item As t
        Public Property Item() As t
            Get
                Return m_Item
            End Get
            Set(ByVal value As t)
                m_Item = value
            End Set
        End Property
        Private m_Grade As Integer
        Public Property Grade() As Integer
            Get
                Return m_Grade
            End Get
            Set(ByVal value As Integer)
                m_Grade = value
            End Set
        End Property
        Private m_OrderedList As OrderedDictionary(Of t)
        Friend Property OrderedList() As OrderedDictionary(Of t)
            Get
                Return m_OrderedList
            End Get
            Set(ByVal value As OrderedDictionary(Of t))
                m_OrderedList = value
            End Set
        End Property
    End Structure
End Namespace
