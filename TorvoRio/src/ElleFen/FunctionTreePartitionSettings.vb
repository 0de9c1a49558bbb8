' Returns the RuntimeTypeHandle of TorvoRio.OZEL_MESAJ, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class FunctionTreePartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.OZEL_MESAJ).TypeHandle
    End Function

End Class
End Namespace
