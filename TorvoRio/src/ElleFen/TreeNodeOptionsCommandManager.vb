' Shares one RAPOR_CARI_BAKIYELER reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TreeNodeOptionsCommandManager

    Friend Shared nextVersion As TorvoRio.RAPOR_CARI_BAKIYELER

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
