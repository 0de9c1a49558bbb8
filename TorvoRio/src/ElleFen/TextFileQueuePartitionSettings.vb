' Allocates e Boolean elements, all False (upper bound e - 1); e = 0 gives empty.
Namespace ElleFen
Friend NotInheritable Class TextFileQueuePartitionSettings
    Friend Shared Function SplitMenu(e As Integer) As System.Boolean()
        Return New Boolean(e - 1) {}
    End Function
End Class
End Namespace
