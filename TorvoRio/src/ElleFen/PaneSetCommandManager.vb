' Shares one RAPOR_STOK_ENVANTER reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PaneSetCommandManager

    Friend Shared nextVersion As TorvoRio.RAPOR_STOK_ENVANTER

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
