' Converts to Exception with TryCast; non-exception arguments yield Nothing rather than throwing.
Namespace ElleFen
Friend NotInheritable Class RegistryLayoutPartitionSettings
    Friend Shared Function SplitMenu(e As Object) As System.Exception
        Return TryCast(e, Exception)
    End Function
End Class
End Namespace
