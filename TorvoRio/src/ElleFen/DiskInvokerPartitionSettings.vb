' Shared System.Drawing.Image field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DiskInvokerPartitionSettings
    Friend Shared nextVersion As System.Drawing.Image

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
