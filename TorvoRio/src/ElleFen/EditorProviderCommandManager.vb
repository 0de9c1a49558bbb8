' Returns the RuntimeTypeHandle of TorvoRio.FATURA_ANA, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class EditorProviderCommandManager

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FATURA_ANA).TypeHandle
    End Function

End Class
End Namespace
