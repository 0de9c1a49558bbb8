' Returns the RuntimeTypeHandle of TorvoRio.FATURA_DETAYLI_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ToolboxListPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FATURA_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
