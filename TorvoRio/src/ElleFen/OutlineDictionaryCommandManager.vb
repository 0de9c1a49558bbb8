' Returns the RuntimeTypeHandle of TorvoRio.ANA, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class OutlineDictionaryCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.ANA).TypeHandle
    End Function
End Class
End Namespace
