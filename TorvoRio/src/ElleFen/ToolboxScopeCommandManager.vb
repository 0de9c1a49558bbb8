' Returns the RuntimeTypeHandle of TorvoRio.BANKA_EKLE, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class ToolboxScopeCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_EKLE).TypeHandle
    End Function
End Class
End Namespace
