' Returns the RuntimeTypeHandle of TorvoRio.CEK_SENET_EKBILGI, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class PciturePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CEK_SENET_EKBILGI).TypeHandle
    End Function
End Class
End Namespace
