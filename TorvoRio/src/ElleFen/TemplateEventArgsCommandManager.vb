' Returns the RuntimeTypeHandle of TorvoRio.STOK_ANA, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class TemplateEventArgsCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_ANA).TypeHandle
    End Function
End Class
End Namespace
