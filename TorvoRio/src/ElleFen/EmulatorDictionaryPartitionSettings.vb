' Returns the RuntimeTypeHandle of TorvoRio.DEVIR_UYARI, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class EmulatorDictionaryPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.DEVIR_UYARI).TypeHandle
    End Function

End Class
End Namespace
