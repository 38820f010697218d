''' <summary>
''' Checks the plain and enhanced forms of both brute-force searches on a line of two slots, one
''' with two possibilities and one with three. The search adds the same line object to the buffer
''' again and again, so Recorder turns each row into a string at the moment it is added, before
''' later steps overwrite the values. Controller reports whether a cancellation is pending, and
''' Slot2 logs the calls the second search makes to set a slot's first possibility and to reset it.
''' Each Theory runs once for each form through the shared search interfaces.
''' </summary>
Public Class BlindForceTests

    Public Class Controller
        Implements iThreadController

        ''' <summary>
        ''' Read by the search through CancellationPending; set it True before Start to cancel from
        ''' the outset.
        ''' </summary>
        Public Cancelled As Boolean

        Public ReadOnly Property CancellationPending() As Boolean Implements iThreadController.CancellationPending
            Get
                Return Cancelled
            End Get
        End Property
    End Class

    Public Class Slot
        Inherits ProbabilityContainer(Of Object, String)

        Private m_Possibilities() As String

        Public Sub New(ByVal ParamArray possibilities() As String)
            ' The ParamArray array serves directly as the possibilities, so New Slot() has none at
            ' all.
            m_Possibilities = possibilities
        End Sub

        Public Overrides Function GetPossibilities() As IList(Of String)
            Return m_Possibilities
        End Function
    End Class

    ''' <summary>
    ''' Logs the first assignment and the reset that the second search makes apart.
    ''' </summary>
    Public Class Slot2
        Inherits ProbabilityContainer2(Of Object, String)

        Private m_Possibilities() As String
        Public Log As New List(Of String)

        Public Sub New(ByVal ParamArray possibilities() As String)
            m_Possibilities = possibilities
        End Sub

        Public Overrides Function GetPossibilities() As IList(Of String)
            Return m_Possibilities
        End Function

        ''' <summary>
        ''' Logged so the test can count how often the search starts a slot over at its first
        ''' possibility.
        ''' </summary>
        Public Overrides Sub SetFirstDistributedObject(ByVal newDistributedObject As String)
            Log.Add("first " & newDistributedObject)
            DistributedObject = newDistributedObject
        End Sub

        ''' <summary>
        ''' Logged each time the search resets a slot after its last possibility.
        ''' </summary>
        Public Overrides Sub ResetDistributedObjectToNothing()
            Log.Add("reset")
            DistributedObject = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' The search adds the same row each time, so its values are recorded as it is added.
    ''' </summary>
    Public Class Recorder(Of slotType As iContainer(Of Object, String))
        Inherits ObjectModel.Collection(Of slotType())

        Public Rows As New List(Of String)

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal row() As slotType)
            ' Captures the values now, because the same row object is added again later holding
            ' other values.
            Rows.Add(String.Join(" ", row.Select(Function(slot) slot.DistributedObject)))
            MyBase.InsertItem(index, row)
        End Sub
    End Class

    ''' <summary>
    ''' The rows for letters a, b and digits 1, 2, 3: the last slot varies fastest, so all three
    ''' digits come before b.
    ''' </summary>
    Private Shared ReadOnly AllSix() As String = {"a 1", "a 2", "a 3", "b 1", "b 2", "b 3"}

    ''' <summary>
    ''' Lets each Theory run the same checks against the plain or the enhanced search.
    ''' </summary>
    Private Shared Function NewSearch(ByVal enhanced As Boolean, ByVal controller As Controller) As iBlindForce(Of Object, String, Slot)
        If enhanced Then Return New EnhancedBlindForce(Of Object, String, Slot)(controller)
        Return New BlindForce(Of Object, String, Slot)(controller)
    End Function

    Private Shared Function NewSearch2(ByVal enhanced As Boolean, ByVal controller As Controller) As iBlindForce2(Of Object, String, Slot2)
        If enhanced Then Return New EnhancedBlindForce2(Of Object, String, Slot2)(controller)
        Return New BlindForce2(Of Object, String, Slot2)(controller)
    End Function

    <Theory, InlineData(False), InlineData(True)>
    Public Sub EveryCombinationReachesTheBuffer(ByVal enhanced As Boolean)
        Dim line() As Slot = {New Slot("a", "b"), New Slot("1", "2", "3")}
        Dim buffer As New Recorder(Of Slot)
        Dim search As iBlindForce(Of Object, String, Slot) = NewSearch(enhanced, New Controller())
        search.Start(line, buffer)
        ' Once the search ends, every slot's DistributedObject is back to Nothing.
        Assert.All(line, Sub(slot) Assert.Null(slot.DistributedObject))
        ' The same instance runs a second search.
        search.Start(line, buffer)
        ' Twelve rows show that the reused instance and the reset slots give all six combinations
        ' again.
        Assert.Equal(AllSix.Concat(AllSix), buffer.Rows)
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub ASlotWithoutPossibilitiesOrAPendingCancellationAddsNothing(ByVal enhanced As Boolean)
        Dim buffer As New Recorder(Of Slot)
        ' A slot with no possibilities yields no combination, even though the first slot has two.
        NewSearch(enhanced, New Controller()).Start({New Slot("a", "b"), New Slot()}, buffer)
        ' A cancellation pending before Start stops the search before any row is added.
        NewSearch(enhanced, New Controller With {.Cancelled = True}).Start({New Slot("a")}, buffer)
        Assert.Empty(buffer)
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub SearchTwoSetsEachSlotsFirstPossibilityApartAndResetsItAfterTheLast(ByVal enhanced As Boolean)
        Dim letters As New Slot2("a", "b"), digits As New Slot2("1", "2", "3"), empty As New Slot2()
        Dim buffer As New Recorder(Of Slot2)
        Dim search As iBlindForce2(Of Object, String, Slot2) = NewSearch2(enhanced, New Controller())
        search.Start({letters, digits}, buffer)
        Assert.Equal(AllSix, buffer.Rows)
        Assert.Equal({"first a", "reset"}, letters.Log)
        ' The digits run through their three values once for each letter, so they are set and
        ' reset twice, the letters once.
        Assert.Equal({"first 1", "reset", "first 1", "reset"}, digits.Log)

        search.Start({New Slot2("a"), empty}, buffer)
        Assert.Equal(6, buffer.Count)
        ' The empty slot is never set or reset, and since it blocks every row the buffer keeps its
        ' six.
        Assert.Empty(empty.Log)
    End Sub

    <Fact>
    Public Sub ACancelledSearchTwoLeavesTheRowOnlyInAnEmptyBufferAndOnlyWhenEnhanced()
        Dim line() As Slot2 = {New Slot2("a")}
        Dim cancelled As New Controller With {.Cancelled = True}
        Dim buffer As New Recorder(Of Slot2)
        ' With a cancellation pending, the plain second search adds nothing.
        NewSearch2(False, cancelled).Start(line, buffer)
        Assert.Empty(buffer)
        NewSearch2(True, cancelled).Start(line, buffer)
        NewSearch2(True, cancelled).Start(line, buffer)
        ' The first enhanced run adds the line to the empty buffer; the second finds the buffer
        ' filled and adds nothing, so the single entry is the line array itself.
        Assert.Same(line, Assert.Single(buffer))
    End Sub

End Class
