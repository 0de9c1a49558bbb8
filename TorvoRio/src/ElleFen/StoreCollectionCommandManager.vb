' Shares one DOVIZ_KURLARI reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class StoreCollectionCommandManager

    Friend Shared nextVersion As TorvoRio.DOVIZ_KURLARI

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
