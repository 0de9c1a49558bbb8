' Returns the RuntimeTypeHandle of TorvoRio.BANKA_HAREKET_DETAYLI_ARA, fixed at compile time
' through the GetType operator.
Namespace ElleFen
Friend NotInheritable Class SelectionTokenPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_HAREKET_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
