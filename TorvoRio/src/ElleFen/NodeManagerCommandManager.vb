' Allocates e zero-filled Single elements (upper bound e - 1); e = 0 yields an empty array.
Namespace ElleFen
Friend NotInheritable Class NodeManagerCommandManager
    Friend Shared Function SplitMenu(e As Integer) As System.Single()
        Return New Single(e - 1) {}
    End Function
End Class
End Namespace
