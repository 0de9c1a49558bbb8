' Returns the RuntimeTypeHandle of TorvoRio.CEK_SENET_DETAYLI_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ToolboxEventArgsPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CEK_SENET_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
