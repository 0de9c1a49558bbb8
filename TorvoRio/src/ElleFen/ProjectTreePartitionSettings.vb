' Returns the RuntimeTypeHandle of TorvoRio.BANKA_DETAYLI_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ProjectTreePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
