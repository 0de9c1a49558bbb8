' Shared TorvoRio.RAPOR_KARZARAR_ARA field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class ActionStreamCommandManager
    Friend Shared nextVersion As TorvoRio.RAPOR_KARZARAR_ARA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
