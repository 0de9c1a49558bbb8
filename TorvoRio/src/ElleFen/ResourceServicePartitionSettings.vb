' Returns the RuntimeTypeHandle of TorvoRio.FATURA_CARIBILGI, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ResourceServicePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FATURA_CARIBILGI).TypeHandle
    End Function
End Class
End Namespace
