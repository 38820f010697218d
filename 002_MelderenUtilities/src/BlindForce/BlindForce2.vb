' Runs the same depth-first search over a line of containers as BlindForce, but through
' iContainer2, which gives each container separate hooks for the first value of a pass, for later
' values and for clearing. For each slot, Start hands possibility 0 to SetFirstDistributedObject
' and every later one to the DistributedObject setter, recursing one slot to the right after each,
' and then calls ResetDistributedObjectToNothing. Each fully assigned line is added to the buffer.
' EnhancedBlindForce2 holds the line and buffer in fields and, on cancellation, makes sure the
' buffer is not left empty.
Imports System.Collections.Generic

Namespace BlindForce
Public Class BlindForce2(Of fixedObject, distributedObject, container As iContainer2(Of fixedObject, distributedObject))
    Implements iBlindForce2(Of fixedObject, distributedObject, container)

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

    Public Overridable Sub Start(ByVal probabilityLine() As container, ByVal buffer As ICollection(Of container())) Implements iBlindForce2(Of fixedObject, distributedObject, container).Start
        If m_ThreadController.CancellationPending Then
            Return
        End If

        If m_ProbabilityLineIndex < probabilityLine.Length Then
            Dim conItem As container = probabilityLine(m_ProbabilityLineIndex)

            Dim possibilities As IList(Of distributedObject) = conItem.GetPossibilities

            Dim possibilitiesCount As Integer = possibilities.Count
            ' A container with no possibilities neither recurses nor has its value reset, so that
            ' branch adds nothing to the buffer and the container keeps whatever value it held.
            If possibilitiesCount > 0 Then

                ' Left at its default of 0, so the first call below uses possibilities(0) and the
                ' loop resumes from 1.
                Dim i As Integer
                conItem.SetFirstDistributedObject(possibilities(i))
                m_ProbabilityLineIndex += 1
                Me.Start(probabilityLine, buffer)
                ' The first value is handled apart only so it can go through
                ' SetFirstDistributedObject; the index bookkeeping is the same as in the loop.
                m_ProbabilityLineIndex -= 1
                For i = 1 To possibilitiesCount - 1
                    conItem.DistributedObject = possibilities(i)
                    ' Balanced by the decrement after the recursive call, so each pass returns to
                    ' this slot and a finished or cancelled search leaves the index at 0.
                    m_ProbabilityLineIndex += 1
                    Me.Start(probabilityLine, buffer)
                    m_ProbabilityLineIndex -= 1
                Next
                conItem.ResetDistributedObjectToNothing()
            End If
        Else
            ' As in BlindForce, the array instance itself is added, once per complete assignment.
            buffer.Add(probabilityLine)
        End If
    End Sub
End Class

Public Class EnhancedBlindForce2(Of fixedObject, distributedObject, container As iContainer2(Of fixedObject, distributedObject))
    Implements iBlindForce2(Of fixedObject, distributedObject, container)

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
    ''' Protected so subclasses can read the line being searched; the public Start sets it before
    ''' recursion begins.
    ''' </summary>
    Protected InnerProbabilityLine() As container
    Private m_Buffer As ICollection(Of container())

    Public Overridable Sub Start(ByVal probabilityLine() As container, ByVal buffer As ICollection(Of container())) Implements iBlindForce2(Of fixedObject, distributedObject, container).Start
        Me.InnerProbabilityLine = probabilityLine
        m_Buffer = buffer
        Me.Start()
    End Sub

    Private Sub Start()
        If m_ThreadController.CancellationPending Then
            ' Every call after cancellation reaches this check, but only a buffer that is still
            ' empty gets an entry. A search cancelled before any complete line was added therefore
            ' still hands back the line, with whatever values its containers hold at that moment,
            ' and a buffer that already has entries gets nothing more.
            If m_Buffer.Count = 0 Then
                m_Buffer.Add(Me.InnerProbabilityLine)
            End If
            Return
        End If

        If m_ProbabilityLineIndex < InnerProbabilityLine.Length Then
            Dim conItem As container = InnerProbabilityLine(m_ProbabilityLineIndex)

            Dim possibilities As IList(Of distributedObject) = conItem.GetPossibilities

            Dim possibilitiesCount As Integer = possibilities.Count
            If possibilitiesCount > 0 Then

                Dim i As Integer
                conItem.SetFirstDistributedObject(possibilities(i))
                m_ProbabilityLineIndex += 1
                Me.Start()
                m_ProbabilityLineIndex -= 1
                For i = 1 To possibilitiesCount - 1
                    conItem.DistributedObject = possibilities(i)
                    m_ProbabilityLineIndex += 1
                    Me.Start()
                    m_ProbabilityLineIndex -= 1
                Next
                conItem.ResetDistributedObjectToNothing()
            End If
        Else
            m_Buffer.Add(Me.InnerProbabilityLine)
        End If
    End Sub
End Class

''' <summary>
''' Base for iContainer2 containers. The search calls SetFirstDistributedObject with the first
''' possibility of each pass, the DistributedObject setter for the rest, and
''' ResetDistributedObjectToNothing after the last, while subclasses decide what those two abstract
''' hooks do.
''' </summary>
Public MustInherit Class ProbabilityContainer2(Of fixed As New, distributed)
    Implements iContainer2(Of fixed, distributed)

    Public MustOverride Function GetPossibilities() As System.Collections.Generic.IList(Of distributed) Implements iContainer2(Of fixed, distributed).GetPossibilities
    Public MustOverride Sub SetFirstDistributedObject(ByVal newDistributedObject As distributed) Implements iContainer2(Of fixed, distributed).SetFirstDistributedObject
    Public MustOverride Sub ResetDistributedObjectToNothing() Implements iContainer2(Of fixed, distributed).ResetDistributedObjectToNothing



    Public Sub New()
        m_FixedObject = New fixed
    End Sub


    Public Sub New(ByVal fixedObject As fixed, ByVal distributedObject As distributed)
        Me.m_FixedObject = New fixed
        Me.m_FixedObject = fixedObject
        Me.m_DistributedObject = distributedObject
    End Sub

    Private m_DistributedObject As distributed
    Public Overridable Property DistributedObject() As distributed Implements iContainer2(Of fixed, distributed).DistributedObject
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
