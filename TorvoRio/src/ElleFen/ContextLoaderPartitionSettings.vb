' Returns the RuntimeTypeHandle of TorvoRio.FORM_REPORT, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class ContextLoaderPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FORM_REPORT).TypeHandle
    End Function

End Class
End Namespace
