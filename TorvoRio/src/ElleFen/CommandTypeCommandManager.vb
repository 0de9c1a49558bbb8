' Shared TorvoRio.STOK_TOPLU_FIYAT field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class CommandTypeCommandManager
    Friend Shared nextVersion As TorvoRio.STOK_TOPLU_FIYAT

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
