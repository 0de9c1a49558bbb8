' Returns the RuntimeTypeHandle of TorvoRio.HAKKINDA, fixed at compile time via GetType.
Namespace ElleFen
Friend NotInheritable Class NodeSetCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.HAKKINDA).TypeHandle
    End Function
End Class
End Namespace
