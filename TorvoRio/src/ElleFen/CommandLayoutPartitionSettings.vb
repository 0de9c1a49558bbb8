' Shared TorvoRio.CEK_SENET_IADE field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class CommandLayoutPartitionSettings
    Friend Shared nextVersion As TorvoRio.CEK_SENET_IADE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
