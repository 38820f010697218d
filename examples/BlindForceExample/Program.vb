''' <summary>
''' Runs a BlindForce search over one container an argument, whose possibilities are that
''' argument's comma-separated values, and prints each combination as the search reaches it.
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        Dim line(args.Length - 1) As Slot
        For i As Integer = 0 To args.Length - 1
            line(i) = New Slot(args(i).Split(","c))
        Next
        Dim search As New BlindForce(Of Object, String, Slot)(New NeverCancelled())
        search.Start(line, New PrintingBuffer())
    End Sub

    Public Class Slot
        Inherits ProbabilityContainer(Of Object, String)

        Private m_Possibilities As IList(Of String)

        Public Sub New(ByVal possibilities As IList(Of String))
            m_Possibilities = possibilities
        End Sub

        Public Overrides Function GetPossibilities() As IList(Of String)
            Return m_Possibilities
        End Function
    End Class

    Private Class NeverCancelled
        Implements iThreadController

        Public ReadOnly Property CancellationPending() As Boolean Implements iThreadController.CancellationPending
            Get
                Return False
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The search adds the same row each time, so its values are printed as it is added.
    ''' </summary>
    Private Class PrintingBuffer
        Inherits ObjectModel.Collection(Of Slot())

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal row() As Slot)
            Console.WriteLine(String.Join(" ", row.Select(Function(slot) slot.DistributedObject)))
            MyBase.InsertItem(index, row)
        End Sub
    End Class

End Module
