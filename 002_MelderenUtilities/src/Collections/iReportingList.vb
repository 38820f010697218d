Namespace Collections

    Public Interface iReportingList(Of t)
        Inherits iListWrapper(Of t)
        ''' <summary>
        ''' Told of each addition, removal, replacement and clear made through the list.
        ''' </summary>
        ReadOnly Property ReportReceiver() As iReportingListReportReciever(Of t)
    End Interface

    Public Interface iReportingListReport(Of t)
        ''' <summary>
        ''' The item's position in the list when the change was made.
        ''' </summary>
        ReadOnly Property Index() As Integer
        ReadOnly Property Item() As t
    End Interface

End Namespace
