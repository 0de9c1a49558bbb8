' Returns the RuntimeTypeHandle of the project's My.Resources.Resources class, which is the same
' value on every call.
Namespace ElleFen
Friend NotInheritable Class DiskTokenPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(My.Resources.Resources).TypeHandle
    End Function

End Class
End Namespace
