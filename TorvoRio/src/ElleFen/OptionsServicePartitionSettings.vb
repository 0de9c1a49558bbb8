' Returns the RuntimeTypeHandle of TorvoRio.STOK_HAREKET_DETAYLI_ARA, fixed at compile time
' through the GetType operator.
Namespace ElleFen
Friend NotInheritable Class OptionsServicePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_HAREKET_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
