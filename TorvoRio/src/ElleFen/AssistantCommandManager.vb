' Returns the RuntimeTypeHandle of TorvoRio.CARI_ANA, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class AssistantCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_ANA).TypeHandle
    End Function

End Class
End Namespace
