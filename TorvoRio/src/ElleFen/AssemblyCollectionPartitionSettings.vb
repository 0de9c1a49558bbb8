' Shared TorvoRio.RAPOR_GUNSONU_ARA field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class AssemblyCollectionPartitionSettings
    Friend Shared nextVersion As TorvoRio.RAPOR_GUNSONU_ARA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
