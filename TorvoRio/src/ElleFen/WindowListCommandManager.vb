' Returns the RuntimeTypeHandle of TorvoRio.FATURA_HAREKET, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class WindowListCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FATURA_HAREKET).TypeHandle
    End Function
End Class
End Namespace
