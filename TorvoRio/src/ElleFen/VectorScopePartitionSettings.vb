' TryCast to Object always succeeds, so e returns as the same reference, Nothing included.
Namespace ElleFen
Friend NotInheritable Class VectorScopePartitionSettings
    Friend Shared Function SplitMenu(e As Object) As Object
        Return TryCast(e, Object)
    End Function
End Class
End Namespace
