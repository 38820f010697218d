' Passes every list operation to ListWrapperBase and then tells a report receiver what changed,
' with the index and item involved. Reports are sent only after the base call returns, so the
' receiver sees the list already changed and an operation that throws sends no report. Reads are
' not reported.
Namespace Collections
    Public Class ReportingListWrapper(Of t)
        Inherits ListWrapperBase(Of t)
        Implements iReportingList(Of t)

        ''' <summary>
        ''' Must not be null: every write calls it after the list has changed.
        ''' </summary>
        Protected InnerReportReceiver As iReportingListReportReciever(Of t)

        Public Sub New(ByVal sourceList As System.Collections.Generic.IList(Of t), ByVal reportReceiver As iReportingListReportReciever(Of t))
            MyBase.New(sourceList)
            Me.InnerReportReceiver = reportReceiver
        End Sub

        Public ReadOnly Property ReportReceiver() As iReportingListReportReciever(Of t) Implements iReportingList(Of t).ReportReceiver
            Get
                Return InnerReportReceiver
            End Get
        End Property

        Public Overrides Sub Add(ByVal item As t)
            MyBase.Add(item)
            ' Count - 1 is the appended item's position, also when an equal item is already in the
            ' list.
            Me.InnerReportReceiver.ItemAdded(New ReportingListReport(Of t)(UnderlyingList.Count - 1, item))
        End Sub

        Public Overrides Sub Insert(ByVal index As Integer, ByVal item As t)
            MyBase.Insert(index, item)
            Me.InnerReportReceiver.ItemAdded(New ReportingListReport(Of t)(index, item))
        End Sub

        ''' <summary>
        ''' The index is taken before removing, because afterwards the item no longer has a
        ''' position; both calls act on the first equal item.
        ''' </summary>
        Public Overrides Function Remove(ByVal item As t) As Boolean
            Dim index As Integer = UnderlyingList.IndexOf(item)
            Dim removed As Boolean = MyBase.Remove(item)
            If removed Then Me.InnerReportReceiver.ItemRemoved(New ReportingListReport(Of t)(index, item))
            Return removed
        End Function

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            ' The item is read first so the report can name what was removed; a bad index throws
            ' before anything changes.
            Dim item As t = UnderlyingList.Item(index)
            MyBase.RemoveAt(index)
            Me.InnerReportReceiver.ItemRemoved(New ReportingListReport(Of t)(index, item))
        End Sub

        ''' <summary>
        ''' The report carries no items or indexes.
        ''' </summary>
        Public Overrides Sub Clear()
            MyBase.Clear()
            Me.InnerReportReceiver.Cleared()
        End Sub

        Default Public Overrides Property Item(ByVal index As Integer) As t
            Get
                Return MyBase.Item(index)
            End Get
            Set(ByVal value As t)
                MyBase.Item(index) = value
                ' The report names only the new value; the replaced one is not passed on.
                Me.InnerReportReceiver.Replaced(New ReportingListReport(Of t)(index, value))
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Read-only index and item pair handed to the receiver.
    ''' </summary>
    Public Structure ReportingListReport(Of t)
        Implements iReportingListReport(Of t)

        Private m_Index As Integer
        Private m_Item As t

        Public Sub New(ByVal index As Integer, ByVal item As t)
            Me.m_Index = index
            Me.m_Item = item
        End Sub

        Public ReadOnly Property Index() As Integer Implements Melderen.Utilities.Collections.iReportingListReport(Of t).Index
            Get
                Return Me.m_Index
            End Get
        End Property

        Public ReadOnly Property Item() As t Implements Melderen.Utilities.Collections.iReportingListReport(Of t).Item
            Get
                Return Me.m_Item
            End Get
        End Property
    End Structure
End Namespace
