' Returns the RuntimeTypeHandle of TorvoRio.FORM_DUYURU, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class PluginFactoryPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FORM_DUYURU).TypeHandle
    End Function
End Class
End Namespace
