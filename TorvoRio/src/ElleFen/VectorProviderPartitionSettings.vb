' Shares one FORM_DUYURU reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class VectorProviderPartitionSettings

    Friend Shared nextVersion As TorvoRio.FORM_DUYURU

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
