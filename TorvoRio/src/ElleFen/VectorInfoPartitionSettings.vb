' Returns the RuntimeTypeHandle of System.String, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class VectorInfoPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(String).TypeHandle
    End Function
End Class
End Namespace
