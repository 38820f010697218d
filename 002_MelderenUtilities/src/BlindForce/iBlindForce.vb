' Declares the contracts for a search that places possibilities into containers. Each container
' offers its candidates through GetPossibilities and holds the chosen one in DistributedObject. A
' search's Start receives an array of such containers and a buffer collection of container arrays.
' The second variants add methods to set a first distributed object and to reset it to Nothing.
Namespace BlindForce

    Public Interface iContainer(Of [fixed], distributed)
        Function GetPossibilities() As IList(Of distributed)
        ''' <summary>
        ''' The possibility that a search has placed in this container, Nothing once it is cleared.
        ''' </summary>
        Property DistributedObject() As distributed
    End Interface
    Public Interface iContainer2(Of [fixed], distributed)
        Inherits iContainer(Of [fixed], distributed)
        Sub SetFirstDistributedObject(ByVal newDistributedObject As distributed)
        Sub ResetDistributedObjectToNothing()
    End Interface
    ''' <summary>
    ''' The constraint binds container to the same fixed and distributed types, so Start can reach
    ''' each element's members without casts.
    ''' </summary>
    Public Interface iBlindForce(Of fixedObject, distributedObject, container As iContainer(Of fixedObject, distributedObject))
        Sub Start(ByVal probabilityLine() As container, ByVal buffer As ICollection(Of container()))
    End Interface
    Public Interface iBlindForce2(Of fixedObject, distributedObject, container As iContainer2(Of fixedObject, distributedObject))
        Sub Start(ByVal probabilityLine() As container, ByVal buffer As ICollection(Of container()))
    End Interface
    Public Interface iThreadController
        ReadOnly Property CancellationPending() As Boolean
    End Interface

End Namespace
