' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_GUNSONU_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class MethodFactoryPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_GUNSONU_ARA).TypeHandle
    End Function
End Class
End Namespace
