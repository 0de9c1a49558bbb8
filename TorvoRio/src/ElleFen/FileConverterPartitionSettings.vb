' Returns the RuntimeTypeHandle of TorvoRio.GIDER_EKLE, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class FileConverterPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.GIDER_EKLE).TypeHandle
    End Function

End Class
End Namespace
