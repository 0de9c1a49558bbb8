' Shared TorvoRio.SATIS_RAPOR_DETAY field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class AssistantServicePartitionSettings
    Friend Shared nextVersion As TorvoRio.SATIS_RAPOR_DETAY

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
