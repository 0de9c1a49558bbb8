' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_STOKBAZLI_FATURA_HAREKETLER, fixed at compile
' time through the GetType operator.
Namespace ElleFen
Friend NotInheritable Class ProjectStackPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_STOKBAZLI_FATURA_HAREKETLER).TypeHandle
    End Function
End Class
End Namespace
