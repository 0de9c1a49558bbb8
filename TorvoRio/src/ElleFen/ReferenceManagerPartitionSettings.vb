' Returns the RuntimeTypeHandle of TorvoRio.ISLEMLER_DETAYLI_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ReferenceManagerPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.ISLEMLER_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
