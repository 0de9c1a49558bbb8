' Returns the RuntimeTypeHandle of TorvoRio.CARI_HAREKET_DETAYLI_ARA, fixed at compile time
' through the GetType operator.
Namespace ElleFen
Friend NotInheritable Class PluginContextPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_HAREKET_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
