' Predicate over a Type; True means the type passes the filter.
Namespace UnitManagement


    Public Delegate Function UnitFilter(ByVal t As Type) As Boolean

End Namespace
