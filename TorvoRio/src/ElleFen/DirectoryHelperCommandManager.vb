' Shared TorvoRio.LISANS_SOZLESMESI field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class DirectoryHelperCommandManager
    Friend Shared nextVersion As TorvoRio.LISANS_SOZLESMESI

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
