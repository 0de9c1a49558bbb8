' Returns the RuntimeTypeHandle of TorvoRio.KASA_HAREKET_EKLE, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class StreamStackPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.KASA_HAREKET_EKLE).TypeHandle
    End Function
End Class
End Namespace
