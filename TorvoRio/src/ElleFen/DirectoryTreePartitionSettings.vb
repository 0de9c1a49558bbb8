' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_BANKA_BAKIYELER, which is the same value on
' every call.
Namespace ElleFen
Friend NotInheritable Class DirectoryTreePartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_BANKA_BAKIYELER).TypeHandle
    End Function

End Class
End Namespace
