' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_KARZARAR_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class PcitureLoaderPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_KARZARAR_ARA).TypeHandle
    End Function
End Class
End Namespace
