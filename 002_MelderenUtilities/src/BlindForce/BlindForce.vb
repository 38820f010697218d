' Enumerates every combination of values for a line of containers by depth-first recursion, adding
' the line to a buffer each time all of its containers hold a value. Start assigns each of a
' container's possibilities in turn, moves an instance-level index one slot to the right and calls
' itself. That index is the shared cursor through the line, so one instance should run one search
' at a time. A pending cancellation stops each call on entry. EnhancedBlindForce runs the same
' search with the line and buffer held in fields, and ProbabilityContainer is a base for the
' containers being filled.
Imports System.Collections.Generic

Namespace BlindForce
Public Class BlindForce(Of fixedObject, distributedObject, container As iContainer(Of fixedObject, distributedObject))
    Implements iBlindForce(Of fixedObject, distributedObject, container)

    ''' <summary>
    ''' Slot in the line that the current call is filling; it equals the recursion depth and returns
    ''' to 0 once a search unwinds.
    ''' </summary>
    Private m_ProbabilityLineIndex As Integer
    Private m_ThreadController As iThreadController

    Public ReadOnly Property CurrentProbabilityLineIndex() As Integer
        Get
            Return m_ProbabilityLineIndex
        End Get
    End Property

    Public Sub New(ByVal threadController As iThreadController)
        m_ThreadController = threadController
    End Sub

    ''' <summary>
    ''' For two containers with 2 and 3 possibilities the buffer gets 6 additions, with the last
    ''' container's value changing fastest. An empty line is added once, and a container with no
    ''' possibilities ends its branch with no additions.
    ''' </summary>
    Public Overridable Sub Start(ByVal probabilityLine() As container, ByVal buffer As ICollection(Of container())) Implements iBlindForce(Of fixedObject, distributedObject, container).Start
        ' Checked on every call, so after cancellation the remaining loop passes in the callers
        ' still run, but each returns here at once and nothing more is added.
        If m_ThreadController.CancellationPending Then
            Return
        End If

        If m_ProbabilityLineIndex < probabilityLine.Length Then
            Dim conItem As container = probabilityLine(m_ProbabilityLineIndex)

            ' Called each time this slot is reached, when every earlier container already holds
            ' its value for this branch.
            Dim possibilities As IList(Of distributedObject) = conItem.GetPossibilities

            Dim possibilitiesCount As Integer = possibilities.Count
            For i As Integer = 0 To possibilitiesCount - 1
                conItem.DistributedObject = possibilities(i)
                ' Each increment here is matched by the decrement after the recursive call, also
                ' when that call returns on a cancellation, so every pass of the loop starts from
                ' this same slot and a finished search leaves the index at 0 for the next one.
                m_ProbabilityLineIndex += 1
                Me.Start(probabilityLine, buffer)
                m_ProbabilityLineIndex -= 1
            Next
            ' Leaves the slot empty before control goes back to the previous container.
            conItem.DistributedObject = Nothing
        Else
            ' Adds the array itself rather than a snapshot, so every entry is the same instance
            ' and shows whatever values its containers hold when it is read.
            buffer.Add(probabilityLine)
        End If
    End Sub
End Class

Public Class EnhancedBlindForce(Of fixedObject, distributedObject, container As iContainer(Of fixedObject, distributedObject))
    Implements iBlindForce(Of fixedObject, distributedObject, container)

    Private m_ProbabilityLineIndex As Integer
    Private m_ThreadController As iThreadController

    Public ReadOnly Property CurrentProbabilityLineIndex() As Integer
        Get
            Return m_ProbabilityLineIndex
        End Get
    End Property

    Public Sub New(ByVal threadController As iThreadController)
        m_ThreadController = threadController
    End Sub

    ''' <summary>
    ''' Set by the public Start so the private recursion needs no arguments; a later Start call on
    ''' this instance replaces them.
    ''' </summary>
    Private m_ProbabilityLine() As container
    Private m_Buffer As ICollection(Of container())

    Public Overridable Sub Start(ByVal probabilityLine() As container, ByVal buffer As ICollection(Of container())) Implements iBlindForce(Of fixedObject, distributedObject, container).Start
        m_ProbabilityLine = probabilityLine
        m_Buffer = buffer
        Me.Start()
    End Sub

    Private Sub Start()
        If m_ThreadController.CancellationPending Then

            Return
        End If

        If m_ProbabilityLineIndex < m_ProbabilityLine.Length Then
            Dim conItem As container = m_ProbabilityLine(m_ProbabilityLineIndex)

            Dim possibilities As IList(Of distributedObject) = conItem.GetPossibilities

            Dim possibilitiesCount As Integer = possibilities.Count
            For i As Integer = 0 To possibilitiesCount - 1
                conItem.DistributedObject = possibilities(i)
                m_ProbabilityLineIndex += 1
                Me.Start()
                m_ProbabilityLineIndex -= 1
            Next
            conItem.DistributedObject = Nothing
        Else
            m_Buffer.Add(m_ProbabilityLine)
        End If
    End Sub
End Class

'' <summary>
'' A coupling that is composed of a FixedObject, and a changeable member of the type DistributedObject
'' The possibilities of the DistributedObject are Collected in a collction according to an outside "Probabilities Container"
'' </summary>
'' <typeparam name="fixed">The type of the fixed object</typeparam>
'' <typeparam name="distributed">The type of objects to be distributed</typeparam>
Public MustInherit Class ProbabilityContainer(Of fixed As New, distributed)
    Implements iContainer(Of fixed, distributed)


    ''' <summary>
    ''' Implemented by subclasses to supply the candidate values the search assigns to
    ''' DistributedObject, in the order they are tried.
    ''' </summary>
    Public MustOverride Function GetPossibilities() As System.Collections.Generic.IList(Of distributed) Implements iContainer(Of fixed, distributed).GetPossibilities

    ''' <summary>
    ''' Builds a fresh fixed object through the New constraint, so FixedObject is not left at its
    ''' default by this constructor.
    ''' </summary>
    Public Sub New()
        m_FixedObject = New fixed

    End Sub


    Public Sub New(ByVal fixedObject As fixed, ByVal distributedObject As distributed)
        Me.m_FixedObject = New fixed
        Me.m_FixedObject = fixedObject
        Me.m_DistributedObject = distributedObject
    End Sub

    Private m_DistributedObject As distributed
    ''' <summary>
    ''' The search writes this once for each possibility and sets it to Nothing when it leaves the
    ''' slot.
    ''' </summary>
    Public Overridable Property DistributedObject() As distributed Implements iContainer(Of fixed, distributed).DistributedObject
        Get
            Return m_DistributedObject
        End Get
        Set(ByVal value As distributed)
            m_DistributedObject = value
        End Set
    End Property

    Private m_FixedObject As fixed
    Public Overridable Property FixedObject() As fixed
        Get
            Return m_FixedObject
        End Get
        Set(ByVal value As fixed)
            m_FixedObject = value
        End Set
    End Property

End Class
End Namespace
