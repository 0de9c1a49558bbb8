' Shared TorvoRio.BANKA_HAREKET_EKLE field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class FormFactoryPartitionSettings
    Friend Shared nextVersion As TorvoRio.BANKA_HAREKET_EKLE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
