' Allocates e Char elements, each ChrW(0) (upper bound e - 1); e = 0 gives empty.
Namespace ElleFen
Friend NotInheritable Class TreeNodeSitePartitionSettings
    Friend Shared Function SplitMenu(e As Integer) As System.Char()
        Return New Char(e - 1) {}
    End Function
End Class
End Namespace
