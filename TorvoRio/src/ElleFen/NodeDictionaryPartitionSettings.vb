' Returns the RuntimeTypeHandle of TorvoRio.BANKA_HAREKET_EKLE, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class NodeDictionaryPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_HAREKET_EKLE).TypeHandle
    End Function
End Class
End Namespace
