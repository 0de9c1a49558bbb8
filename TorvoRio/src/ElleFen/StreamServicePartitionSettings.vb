' Returns the RuntimeTypeHandle of TorvoRio.KASA_KARTLARI_DETAYLI_ARA, fixed at compile time
' through the GetType operator.
Namespace ElleFen
Friend NotInheritable Class StreamServicePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.KASA_KARTLARI_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
