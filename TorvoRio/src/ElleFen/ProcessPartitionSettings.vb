' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_FATURA_HAREKETLER, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ProcessPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_FATURA_HAREKETLER).TypeHandle
    End Function
End Class
End Namespace
