' Shared TorvoRio.RAPOR_GUNLUK_ISLEM field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class DeploymentServiceCommandManager
    Friend Shared nextVersion As TorvoRio.RAPOR_GUNLUK_ISLEM

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
