' Returns the RuntimeTypeHandle of TorvoRio.BANKA_HAREKETLER, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class WindowProviderPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_HAREKETLER).TypeHandle
    End Function
End Class
End Namespace
