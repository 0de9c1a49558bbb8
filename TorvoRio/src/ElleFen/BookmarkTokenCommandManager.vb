' Shared TorvoRio.RAPOR_STOK_HAREKETLER field, Nothing until assigned; the private method is
' empty.
Namespace ElleFen
Friend NotInheritable Class BookmarkTokenCommandManager
    Friend Shared nextVersion As TorvoRio.RAPOR_STOK_HAREKETLER

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
