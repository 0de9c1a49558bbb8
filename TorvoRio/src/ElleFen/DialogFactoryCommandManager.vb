' Shared TorvoRio.CEKSENET_ISLEM_RAPOR field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class DialogFactoryCommandManager
    Friend Shared nextVersion As TorvoRio.CEKSENET_ISLEM_RAPOR

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
