' Shares one RAPOR_KARZARAR_ANALIZ reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TextFileSitePartitionSettings

    Friend Shared nextVersion As TorvoRio.RAPOR_KARZARAR_ANALIZ

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
