' Returns the RuntimeTypeHandle of TorvoRio.BANKA_ANA, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class ActivityTreeCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_ANA).TypeHandle
    End Function

End Class
End Namespace
