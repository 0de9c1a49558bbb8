' Shared TorvoRio.RAPOR_KARZARAR field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class LineLoaderCommandManager
    Friend Shared nextVersion As TorvoRio.RAPOR_KARZARAR

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
