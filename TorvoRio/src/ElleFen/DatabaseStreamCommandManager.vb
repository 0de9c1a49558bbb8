' Returns the RuntimeTypeHandle of TorvoRio.AYARLAR, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DatabaseStreamCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.AYARLAR).TypeHandle
    End Function

End Class
End Namespace
