' Declares a class constructed from a Type; it holds no fields or other members.
Namespace UnitManagement

    Public Class ModuleTypeWrapper
        Public Sub New(ByVal t As Type)
        End Sub
    End Class

End Namespace
