' Callbacks a receiver implements for list additions, removals, replacements and clearing; only
' Cleared carries no report.
Namespace Collections

    Public Interface iReportingListReportReciever(Of t)
        Sub ItemAdded(ByVal report As iReportingListReport(Of t))
        Sub ItemRemoved(ByVal report As iReportingListReport(Of t))
        Sub Cleared()
        Sub Replaced(ByVal report As iReportingListReport(Of t))
    End Interface

End Namespace
