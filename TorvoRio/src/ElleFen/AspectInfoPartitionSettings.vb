' Shared TorvoRio.STOK_GOSTER field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AspectInfoPartitionSettings
    Friend Shared nextVersion As TorvoRio.STOK_GOSTER

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
